Option Strict Off
Option Explicit On

Partial Public Class DSMaterialManagement
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class Gen_DayClose_MainDataTable
        Inherits Global.System.Data.TypedTableBase(Of Gen_DayClose_MainRow)
        
        Private columnnDayCloseCode As Global.System.Data.DataColumn
        
        Private columnnUserID As Global.System.Data.DataColumn
        
        Private columndDate As Global.System.Data.DataColumn
        
        Private columndEnterDate As Global.System.Data.DataColumn
        
        Private columnnSellStore As Global.System.Data.DataColumn
        
        Private columnnCompCode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Gen_DayClose_Main"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_DayClose_MainRowChanging As Gen_DayClose_MainRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_DayClose_MainRowChanged As Gen_DayClose_MainRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_DayClose_MainRowDeleting As Gen_DayClose_MainRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_DayClose_MainRowDeleted As Gen_DayClose_MainRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGen_DayClose_MainRow(ByVal nUserID As Long, ByVal dDate As Date, ByVal dEnterDate As Date, ByVal nSellStore As Long, ByVal nCompCode As Long) As Gen_DayClose_MainRow
            Dim rowGen_DayClose_MainRow As Gen_DayClose_MainRow = CType(Me.NewRow,Gen_DayClose_MainRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, nUserID, dDate, dEnterDate, nSellStore, nCompCode}
            rowGen_DayClose_MainRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGen_DayClose_MainRow)
            Return rowGen_DayClose_MainRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnnDayCloseCode = MyBase.Columns("nDayCloseCode")
            Me.columnnUserID = MyBase.Columns("nUserID")
            Me.columndDate = MyBase.Columns("dDate")
            Me.columndEnterDate = MyBase.Columns("dEnterDate")
            Me.columnnSellStore = MyBase.Columns("nSellStore")
            Me.columnnCompCode = MyBase.Columns("nCompCode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnnDayCloseCode = New Global.System.Data.DataColumn("nDayCloseCode", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDayCloseCode)
            Me.columnnUserID = New Global.System.Data.DataColumn("nUserID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnUserID)
            Me.columndDate = New Global.System.Data.DataColumn("dDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndDate)
            Me.columndEnterDate = New Global.System.Data.DataColumn("dEnterDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndEnterDate)
            Me.columnnSellStore = New Global.System.Data.DataColumn("nSellStore", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnSellStore)
            Me.columnnCompCode = New Global.System.Data.DataColumn("nCompCode", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCompCode)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnnDayCloseCode}, true))
            Me.columnnDayCloseCode.AutoIncrement = true
            Me.columnnDayCloseCode.AutoIncrementSeed = -1
            Me.columnnDayCloseCode.AutoIncrementStep = -1
            Me.columnnDayCloseCode.AllowDBNull = false
            Me.columnnDayCloseCode.ReadOnly = true
            Me.columnnDayCloseCode.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Gen_DayClose_MainRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Gen_DayClose_MainRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Gen_DayClose_MainRowChangedEvent) Is Nothing) Then
                RaiseEvent Gen_DayClose_MainRowChanged(Me, New Gen_DayClose_MainRowChangeEvent(CType(e.Row,Gen_DayClose_MainRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Gen_DayClose_MainRowChangingEvent) Is Nothing) Then
                RaiseEvent Gen_DayClose_MainRowChanging(Me, New Gen_DayClose_MainRowChangeEvent(CType(e.Row,Gen_DayClose_MainRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Gen_DayClose_MainRowDeletedEvent) Is Nothing) Then
                RaiseEvent Gen_DayClose_MainRowDeleted(Me, New Gen_DayClose_MainRowChangeEvent(CType(e.Row,Gen_DayClose_MainRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Gen_DayClose_MainRowDeletingEvent) Is Nothing) Then
                RaiseEvent Gen_DayClose_MainRowDeleting(Me, New Gen_DayClose_MainRowChangeEvent(CType(e.Row,Gen_DayClose_MainRow), e.Action))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Gen_DayClose_MainRow
        Inherits Global.System.Data.DataRow
        
        Private tableGen_DayClose_Main As Gen_DayClose_MainDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGen_DayClose_Main = CType(Me.Table,Gen_DayClose_MainDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class Gen_DayClose_MainRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Gen_DayClose_MainRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As Gen_DayClose_MainRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As Gen_DayClose_MainRow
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
    Partial Public Class Gen_StoreTransferDataTable
        Inherits Global.System.Data.TypedTableBase(Of Gen_StoreTransferRow)
        
        Private columnnTransferCode As Global.System.Data.DataColumn
        
        Private columnnFromStore As Global.System.Data.DataColumn
        
        Private columnnToStore As Global.System.Data.DataColumn
        
        Private columnnItCode As Global.System.Data.DataColumn
        
        Private columnnQty As Global.System.Data.DataColumn
        
        Private columndDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Gen_StoreTransfer"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_StoreTransferRowChanging As Gen_StoreTransferRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_StoreTransferRowChanged As Gen_StoreTransferRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_StoreTransferRowDeleting As Gen_StoreTransferRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_StoreTransferRowDeleted As Gen_StoreTransferRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnnTransferCode = MyBase.Columns("nTransferCode")
            Me.columnnFromStore = MyBase.Columns("nFromStore")
            Me.columnnToStore = MyBase.Columns("nToStore")
            Me.columnnItCode = MyBase.Columns("nItCode")
            Me.columnnQty = MyBase.Columns("nQty")
            Me.columndDate = MyBase.Columns("dDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnnTransferCode = New Global.System.Data.DataColumn("nTransferCode", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTransferCode)
            Me.columnnFromStore = New Global.System.Data.DataColumn("nFromStore", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnFromStore)
            Me.columnnToStore = New Global.System.Data.DataColumn("nToStore", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnToStore)
            Me.columnnItCode = New Global.System.Data.DataColumn("nItCode", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnItCode)
            Me.columnnQty = New Global.System.Data.DataColumn("nQty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnQty)
            Me.columndDate = New Global.System.Data.DataColumn("dDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnnTransferCode}, true))
            Me.columnnTransferCode.AutoIncrement = true
            Me.columnnTransferCode.AutoIncrementSeed = -1
            Me.columnnTransferCode.AutoIncrementStep = -1
            Me.columnnTransferCode.AllowDBNull = false
            Me.columnnTransferCode.ReadOnly = true
            Me.columnnTransferCode.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Gen_StoreTransferRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Gen_StoreTransferRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Gen_StoreTransferRowChangedEvent) Is Nothing) Then
                RaiseEvent Gen_StoreTransferRowChanged(Me, New Gen_StoreTransferRowChangeEvent(CType(e.Row,Gen_StoreTransferRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Gen_StoreTransferRowChangingEvent) Is Nothing) Then
                RaiseEvent Gen_StoreTransferRowChanging(Me, New Gen_StoreTransferRowChangeEvent(CType(e.Row,Gen_StoreTransferRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Gen_StoreTransferRowDeletedEvent) Is Nothing) Then
                RaiseEvent Gen_StoreTransferRowDeleted(Me, New Gen_StoreTransferRowChangeEvent(CType(e.Row,Gen_StoreTransferRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Gen_StoreTransferRowDeletingEvent) Is Nothing) Then
                RaiseEvent Gen_StoreTransferRowDeleting(Me, New Gen_StoreTransferRowChangeEvent(CType(e.Row,Gen_StoreTransferRow), e.Action))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Gen_StoreTransferRow
        Inherits Global.System.Data.DataRow
        
        Private tableGen_StoreTransfer As Gen_StoreTransferDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGen_StoreTransfer = CType(Me.Table,Gen_StoreTransferDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class Gen_StoreTransferRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Gen_StoreTransferRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As Gen_StoreTransferRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As Gen_StoreTransferRow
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
    Partial Public Class Gen_TortaLioConsumtionItemDataTable
        Inherits Global.System.Data.TypedTableBase(Of Gen_TortaLioConsumtionItemRow)
        
        Private columnnConsumtionItem As Global.System.Data.DataColumn
        
        Private columnnConsumtion As Global.System.Data.DataColumn
        
        Private columnnItCode As Global.System.Data.DataColumn
        
        Private columnnQty As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Gen_TortaLioConsumtionItem"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_TortaLioConsumtionItemRowChanging As Gen_TortaLioConsumtionItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_TortaLioConsumtionItemRowChanged As Gen_TortaLioConsumtionItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_TortaLioConsumtionItemRowDeleting As Gen_TortaLioConsumtionItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Gen_TortaLioConsumtionItemRowDeleted As Gen_TortaLioConsumtionItemRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGen_TortaLioConsumtionItemRow(ByVal nConsumtion As Long, ByVal nItCode As Long, ByVal nQty As Double) As Gen_TortaLioConsumtionItemRow
            Dim rowGen_TortaLioConsumtionItemRow As Gen_TortaLioConsumtionItemRow = CType(Me.NewRow,Gen_TortaLioConsumtionItemRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, nConsumtion, nItCode, nQty}
            rowGen_TortaLioConsumtionItemRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGen_TortaLioConsumtionItemRow)
            Return rowGen_TortaLioConsumtionItemRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnnConsumtionItem = MyBase.Columns("nConsumtionItem")
            Me.columnnConsumtion = MyBase.Columns("nConsumtion")
            Me.columnnItCode = MyBase.Columns("nItCode")
            Me.columnnQty = MyBase.Columns("nQty")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnnConsumtionItem = New Global.System.Data.DataColumn("nConsumtionItem", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnConsumtionItem)
            Me.columnnConsumtion = New Global.System.Data.DataColumn("nConsumtion", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnConsumtion)
            Me.columnnItCode = New Global.System.Data.DataColumn("nItCode", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnItCode)
            Me.columnnQty = New Global.System.Data.DataColumn("nQty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnQty)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnnConsumtionItem}, true))
            Me.columnnConsumtionItem.AutoIncrement = true
            Me.columnnConsumtionItem.AutoIncrementSeed = -1
            Me.columnnConsumtionItem.AutoIncrementStep = -1
            Me.columnnConsumtionItem.AllowDBNull = false
            Me.columnnConsumtionItem.ReadOnly = true
            Me.columnnConsumtionItem.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Gen_TortaLioConsumtionItemRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Gen_TortaLioConsumtionItemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Gen_TortaLioConsumtionItemRowChangedEvent) Is Nothing) Then
                RaiseEvent Gen_TortaLioConsumtionItemRowChanged(Me, New Gen_TortaLioConsumtionItemRowChangeEvent(CType(e.Row,Gen_TortaLioConsumtionItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Gen_TortaLioConsumtionItemRowChangingEvent) Is Nothing) Then
                RaiseEvent Gen_TortaLioConsumtionItemRowChanging(Me, New Gen_TortaLioConsumtionItemRowChangeEvent(CType(e.Row,Gen_TortaLioConsumtionItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Gen_TortaLioConsumtionItemRowDeletedEvent) Is Nothing) Then
                RaiseEvent Gen_TortaLioConsumtionItemRowDeleted(Me, New Gen_TortaLioConsumtionItemRowChangeEvent(CType(e.Row,Gen_TortaLioConsumtionItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Gen_TortaLioConsumtionItemRowDeletingEvent) Is Nothing) Then
                RaiseEvent Gen_TortaLioConsumtionItemRowDeleting(Me, New Gen_TortaLioConsumtionItemRowChangeEvent(CType(e.Row,Gen_TortaLioConsumtionItemRow), e.Action))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Gen_TortaLioConsumtionItemRow
        Inherits Global.System.Data.DataRow
        
        Private tableGen_TortaLioConsumtionItem As Gen_TortaLioConsumtionItemDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGen_TortaLioConsumtionItem = CType(Me.Table,Gen_TortaLioConsumtionItemDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class Gen_TortaLioConsumtionItemRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Gen_TortaLioConsumtionItemRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As Gen_TortaLioConsumtionItemRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As Gen_TortaLioConsumtionItemRow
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
    Partial Public Class GenAGItemMaster1DataTable
        Inherits Global.System.Data.TypedTableBase(Of GenAGItemMaster1Row)
        
        Private columnnItCode As Global.System.Data.DataColumn
        
        Private columncItName As Global.System.Data.DataColumn
        
        Private columncItDesc As Global.System.Data.DataColumn
        
        Private columnnItPrimaryCode As Global.System.Data.DataColumn
        
        Private columnnPrice As Global.System.Data.DataColumn
        
        Private columnnLanding As Global.System.Data.DataColumn
        
        Private columncItUnit As Global.System.Data.DataColumn
        
        Private columnnItGrp1 As Global.System.Data.DataColumn
        
        Private columncHSNCode As Global.System.Data.DataColumn
        
        Private columnnSGST As Global.System.Data.DataColumn
        
        Private columnnCGST As Global.System.Data.DataColumn
        
        Private columnnIGST As Global.System.Data.DataColumn
        
        Private columnnCess As Global.System.Data.DataColumn
        
        Private columnnMOQ As Global.System.Data.DataColumn
        
        Private columnnMinQty As Global.System.Data.DataColumn
        
        Private columnnStop As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GenAGItemMaster1"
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
        Public ReadOnly Property cItDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncItDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nItPrimaryCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnItPrimaryCode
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
        Public ReadOnly Property nLandingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnLanding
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
        Public ReadOnly Property nItGrp1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnItGrp1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cHSNCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncHSNCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nSGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnSGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nCGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nIGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnIGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nCessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCess
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nMOQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnMOQ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nMinQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnMinQty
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As GenAGItemMaster1Row
            Get
                Return CType(Me.Rows(index),GenAGItemMaster1Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GenAGItemMaster1RowChanging As GenAGItemMaster1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GenAGItemMaster1RowChanged As GenAGItemMaster1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GenAGItemMaster1RowDeleting As GenAGItemMaster1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GenAGItemMaster1RowDeleted As GenAGItemMaster1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnnItCode = MyBase.Columns("nItCode")
            Me.columncItName = MyBase.Columns("cItName")
            Me.columncItDesc = MyBase.Columns("cItDesc")
            Me.columnnItPrimaryCode = MyBase.Columns("nItPrimaryCode")
            Me.columnnPrice = MyBase.Columns("nPrice")
            Me.columnnLanding = MyBase.Columns("nLanding")
            Me.columncItUnit = MyBase.Columns("cItUnit")
            Me.columnnItGrp1 = MyBase.Columns("nItGrp1")
            Me.columncHSNCode = MyBase.Columns("cHSNCode")
            Me.columnnSGST = MyBase.Columns("nSGST")
            Me.columnnCGST = MyBase.Columns("nCGST")
            Me.columnnIGST = MyBase.Columns("nIGST")
            Me.columnnCess = MyBase.Columns("nCess")
            Me.columnnMOQ = MyBase.Columns("nMOQ")
            Me.columnnMinQty = MyBase.Columns("nMinQty")
            Me.columnnStop = MyBase.Columns("nStop")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnnItCode = New Global.System.Data.DataColumn("nItCode", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnItCode)
            Me.columncItName = New Global.System.Data.DataColumn("cItName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncItName)
            Me.columncItDesc = New Global.System.Data.DataColumn("cItDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncItDesc)
            Me.columnnItPrimaryCode = New Global.System.Data.DataColumn("nItPrimaryCode", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnItPrimaryCode)
            Me.columnnPrice = New Global.System.Data.DataColumn("nPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPrice)
            Me.columnnLanding = New Global.System.Data.DataColumn("nLanding", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnLanding)
            Me.columncItUnit = New Global.System.Data.DataColumn("cItUnit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncItUnit)
            Me.columnnItGrp1 = New Global.System.Data.DataColumn("nItGrp1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnItGrp1)
            Me.columncHSNCode = New Global.System.Data.DataColumn("cHSNCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncHSNCode)
            Me.columnnSGST = New Global.System.Data.DataColumn("nSGST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnSGST)
            Me.columnnCGST = New Global.System.Data.DataColumn("nCGST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCGST)
            Me.columnnIGST = New Global.System.Data.DataColumn("nIGST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnIGST)
            Me.columnnCess = New Global.System.Data.DataColumn("nCess", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCess)
            Me.columnnMOQ = New Global.System.Data.DataColumn("nMOQ", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnMOQ)
            Me.columnnMinQty = New Global.System.Data.DataColumn("nMinQty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnMinQty)
            Me.columnnStop = New Global.System.Data.DataColumn("nStop", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnStop)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnnItCode}, true))
            Me.columnnItCode.AutoIncrement = true
            Me.columnnItCode.AutoIncrementSeed = -1
            Me.columnnItCode.AutoIncrementStep = -1
            Me.columnnItCode.AllowDBNull = false
            Me.columnnItCode.ReadOnly = true
            Me.columnnItCode.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GenAGItemMaster1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GenAGItemMaster1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GenAGItemMaster1RowChangedEvent) Is Nothing) Then
                RaiseEvent GenAGItemMaster1RowChanged(Me, New GenAGItemMaster1RowChangeEvent(CType(e.Row,GenAGItemMaster1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GenAGItemMaster1RowChangingEvent) Is Nothing) Then
                RaiseEvent GenAGItemMaster1RowChanging(Me, New GenAGItemMaster1RowChangeEvent(CType(e.Row,GenAGItemMaster1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GenAGItemMaster1RowDeletedEvent) Is Nothing) Then
                RaiseEvent GenAGItemMaster1RowDeleted(Me, New GenAGItemMaster1RowChangeEvent(CType(e.Row,GenAGItemMaster1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GenAGItemMaster1RowDeletingEvent) Is Nothing) Then
                RaiseEvent GenAGItemMaster1RowDeleting(Me, New GenAGItemMaster1RowChangeEvent(CType(e.Row,GenAGItemMaster1Row), e.Action))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GenAGItemMaster1Row
        Inherits Global.System.Data.DataRow
        
        Private tableGenAGItemMaster1 As GenAGItemMaster1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGenAGItemMaster1 = CType(Me.Table,GenAGItemMaster1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItCode() As Long
            Get
                Return CType(Me(Me.tableGenAGItemMaster1.nItCodeColumn),Long)
            End Get
            Set
                Me(Me.tableGenAGItemMaster1.nItCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cItDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemMaster1.cItDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cItDesc' in table 'GenAGItemMaster1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemMaster1.cItDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nItPrimaryCode() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemMaster1.nItPrimaryCodeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItPrimaryCode' in table 'GenAGItemMaster1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemMaster1.nItPrimaryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPrice() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemMaster1.nPriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPrice' in table 'GenAGItemMaster1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemMaster1.nPriceColumn) = value
            End Set
        End Property
        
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
        Public Property nItGrp1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemMaster1.nItGrp1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nItGrp1' in table 'GenAGItemMaster1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemMaster1.nItGrp1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cHSNCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemMaster1.cHSNCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cHSNCode' in table 'GenAGItemMaster1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemMaster1.cHSNCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nSGST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemMaster1.nSGSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nSGST' in table 'GenAGItemMaster1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemMaster1.nSGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nCGST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemMaster1.nCGSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nCGST' in table 'GenAGItemMaster1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemMaster1.nCGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nIGST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemMaster1.nIGSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nIGST' in table 'GenAGItemMaster1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemMaster1.nIGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nCess() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemMaster1.nCessColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nCess' in table 'GenAGItemMaster1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemMaster1.nCessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nMOQ() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemMaster1.nMOQColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nMOQ' in table 'GenAGItemMaster1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemMaster1.nMOQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nMinQty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGenAGItemMaster1.nMinQtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nMinQty' in table 'GenAGItemMaster1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenAGItemMaster1.nMinQtyColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class GenAGItemMaster1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GenAGItemMaster1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As GenAGItemMaster1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As GenAGItemMaster1Row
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
    Partial Public Class GenSalesStoreDataTable
        Inherits Global.System.Data.TypedTableBase(Of GenSalesStoreRow)
        
        Private columnnSellStore As Global.System.Data.DataColumn
        
        Private columncSellStoreName As Global.System.Data.DataColumn
        
        Private columnnActive As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GenSalesStore"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GenSalesStoreRowChanging As GenSalesStoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GenSalesStoreRowChanged As GenSalesStoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GenSalesStoreRowDeleting As GenSalesStoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GenSalesStoreRowDeleted As GenSalesStoreRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGenSalesStoreRow(ByVal nSellStore As Long, ByVal cSellStoreName As String, ByVal nActive As Integer) As GenSalesStoreRow
            Dim rowGenSalesStoreRow As GenSalesStoreRow = CType(Me.NewRow,GenSalesStoreRow)
            Dim columnValuesArray() As Object = New Object() {nSellStore, cSellStoreName, nActive}
            rowGenSalesStoreRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGenSalesStoreRow)
            Return rowGenSalesStoreRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnnSellStore = MyBase.Columns("nSellStore")
            Me.columncSellStoreName = MyBase.Columns("cSellStoreName")
            Me.columnnActive = MyBase.Columns("nActive")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnnSellStore = New Global.System.Data.DataColumn("nSellStore", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnSellStore)
            Me.columncSellStoreName = New Global.System.Data.DataColumn("cSellStoreName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncSellStoreName)
            Me.columnnActive = New Global.System.Data.DataColumn("nActive", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnActive)
            Me.columncSellStoreName.MaxLength = 150
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GenSalesStoreRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GenSalesStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GenSalesStoreRowChangedEvent) Is Nothing) Then
                RaiseEvent GenSalesStoreRowChanged(Me, New GenSalesStoreRowChangeEvent(CType(e.Row,GenSalesStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GenSalesStoreRowChangingEvent) Is Nothing) Then
                RaiseEvent GenSalesStoreRowChanging(Me, New GenSalesStoreRowChangeEvent(CType(e.Row,GenSalesStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GenSalesStoreRowDeletedEvent) Is Nothing) Then
                RaiseEvent GenSalesStoreRowDeleted(Me, New GenSalesStoreRowChangeEvent(CType(e.Row,GenSalesStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GenSalesStoreRowDeletingEvent) Is Nothing) Then
                RaiseEvent GenSalesStoreRowDeleting(Me, New GenSalesStoreRowChangeEvent(CType(e.Row,GenSalesStoreRow), e.Action))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GenSalesStoreRow
        Inherits Global.System.Data.DataRow
        
        Private tableGenSalesStore As GenSalesStoreDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGenSalesStore = CType(Me.Table,GenSalesStoreDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class GenSalesStoreRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GenSalesStoreRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As GenSalesStoreRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As GenSalesStoreRow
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
