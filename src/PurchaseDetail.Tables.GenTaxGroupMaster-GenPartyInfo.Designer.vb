Option Strict Off
Option Explicit On

Partial Public Class PurchaseDetail
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GenTaxGroupMasterDataTable
        Inherits Global.System.Data.TypedTableBase(Of GenTaxGroupMasterRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GenTaxGroupMaster"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nUCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnUCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cGroupNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncGroupName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nDefPurColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnDefPur
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nDefSalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnDefSal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nDefSubColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnDefSub
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GenTaxGroupMasterRowChanging As GenTaxGroupMasterRowChangeEventHandler
        
    End Class
    
    Partial Public Class GenPartyInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of GenPartyInfoRow)
        
        Private columnnPartyCode As Global.System.Data.DataColumn
        
        Private columncPartyName As Global.System.Data.DataColumn
        
        Private columncPartyAdd1 As Global.System.Data.DataColumn
        
        Private columncPartyAdd2 As Global.System.Data.DataColumn
        
        Private columncPartyAdd3 As Global.System.Data.DataColumn
        
        Private columncPartyCity As Global.System.Data.DataColumn
        
        Private columncPartyState As Global.System.Data.DataColumn
        
        Private columncPartyNation As Global.System.Data.DataColumn
        
        Private columncPartyPin As Global.System.Data.DataColumn
        
        Private columncPartyCST As Global.System.Data.DataColumn
        
        Private columncPartyGST As Global.System.Data.DataColumn
        
        Private columncPartySTD As Global.System.Data.DataColumn
        
        Private columncPartyTel1 As Global.System.Data.DataColumn
        
        Private columncPartyTel2 As Global.System.Data.DataColumn
        
        Private columncPartyTelR1 As Global.System.Data.DataColumn
        
        Private columncPartyTelR2 As Global.System.Data.DataColumn
        
        Private columncPartyMob1 As Global.System.Data.DataColumn
        
        Private columncPartyMob2 As Global.System.Data.DataColumn
        
        Private columncPartyFax As Global.System.Data.DataColumn
        
        Private columncPartyFax2 As Global.System.Data.DataColumn
        
        Private columnnPartyType As Global.System.Data.DataColumn
        
        Private columnnPartyGrp1 As Global.System.Data.DataColumn
        
        Private columnnPartyGrp2 As Global.System.Data.DataColumn
        
        Private columncPartyWeb As Global.System.Data.DataColumn
        
        Private columncPartyMail As Global.System.Data.DataColumn
        
        Private columnnPartyCast As Global.System.Data.DataColumn
        
        Private columncPartycomment As Global.System.Data.DataColumn
        
        Private columnnDeact As Global.System.Data.DataColumn
        
        Private columncVendorCode As Global.System.Data.DataColumn
        
        Private columncShpAdd1 As Global.System.Data.DataColumn
        
        Private columncShpAdd2 As Global.System.Data.DataColumn
        
        Private columncShpAdd3 As Global.System.Data.DataColumn
        
        Private columncShpCity As Global.System.Data.DataColumn
        
        Private columncShpState As Global.System.Data.DataColumn
        
        Private columncShpPinCode As Global.System.Data.DataColumn
        
        Private columncShpNation As Global.System.Data.DataColumn
        
        Private columncRegAdd1 As Global.System.Data.DataColumn
        
        Private columncRegadd2 As Global.System.Data.DataColumn
        
        Private columncRegAdd3 As Global.System.Data.DataColumn
        
        Private columncRegCity As Global.System.Data.DataColumn
        
        Private columncRegState As Global.System.Data.DataColumn
        
        Private columncRegPinCode As Global.System.Data.DataColumn
        
        Private columncRegNation As Global.System.Data.DataColumn
        
        Private columncComm As Global.System.Data.DataColumn
        
        Private columncRange As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GenPartyInfo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nPartyCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPartyCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cPartyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncPartyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cPartyAdd1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncPartyAdd1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cPartyAdd2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncPartyAdd2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cPartyAdd3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncPartyAdd3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cPartyCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncPartyCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cPartyStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncPartyState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cPartyNationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncPartyNation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cPartyPinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncPartyPin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cPartyCSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncPartyCST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cPartyGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncPartyGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cPartySTDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncPartySTD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cPartyTel1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncPartyTel1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cPartyTel2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncPartyTel2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cPartyTelR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncPartyTelR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cPartyTelR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncPartyTelR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cPartyMob1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncPartyMob1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cPartyMob2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncPartyMob2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cPartyFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncPartyFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cPartyFax2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncPartyFax2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nPartyTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPartyType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nPartyGrp1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPartyGrp1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nPartyGrp2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPartyGrp2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cPartyWebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncPartyWeb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cPartyMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncPartyMail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nPartyCastColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPartyCast
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cPartycommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncPartycomment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nDeactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnDeact
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cVendorCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncVendorCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cShpAdd1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncShpAdd1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cShpAdd2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncShpAdd2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cShpAdd3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncShpAdd3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cShpCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncShpCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cShpStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncShpState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cShpPinCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncShpPinCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cShpNationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncShpNation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cRegAdd1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncRegAdd1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cRegadd2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncRegadd2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cRegAdd3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncRegAdd3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cRegCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncRegCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cRegStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncRegState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cRegPinCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncRegPinCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cRegNationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncRegNation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cCommColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncComm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cRangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncRange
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As GenPartyInfoRow
            Get
                Return CType(Me.Rows(index),GenPartyInfoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GenPartyInfoRowChanging As GenPartyInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GenPartyInfoRowChanged As GenPartyInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GenPartyInfoRowDeleting As GenPartyInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GenPartyInfoRowDeleted As GenPartyInfoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGenPartyInfoRow( _
                    ByVal nPartyCode As Integer,  _
                    ByVal cPartyName As String,  _
                    ByVal cPartyAdd1 As String,  _
                    ByVal cPartyAdd2 As String,  _
                    ByVal cPartyAdd3 As String,  _
                    ByVal cPartyCity As String,  _
                    ByVal cPartyState As String,  _
                    ByVal cPartyNation As String,  _
                    ByVal cPartyPin As String,  _
                    ByVal cPartyCST As String,  _
                    ByVal cPartyGST As String,  _
                    ByVal cPartySTD As String,  _
                    ByVal cPartyTel1 As String,  _
                    ByVal cPartyTel2 As String,  _
                    ByVal cPartyTelR1 As String,  _
                    ByVal cPartyTelR2 As String,  _
                    ByVal cPartyMob1 As String,  _
                    ByVal cPartyMob2 As String,  _
                    ByVal cPartyFax As String,  _
                    ByVal cPartyFax2 As String,  _
                    ByVal nPartyType As Integer,  _
                    ByVal nPartyGrp1 As Integer,  _
                    ByVal nPartyGrp2 As Integer,  _
                    ByVal cPartyWeb As String,  _
                    ByVal cPartyMail As String,  _
                    ByVal nPartyCast As Integer,  _
                    ByVal cPartycomment As String,  _
                    ByVal nDeact As Integer,  _
                    ByVal cVendorCode As String,  _
                    ByVal cShpAdd1 As String,  _
                    ByVal cShpAdd2 As String,  _
                    ByVal cShpAdd3 As String,  _
                    ByVal cShpCity As String,  _
                    ByVal cShpState As String,  _
                    ByVal cShpPinCode As String,  _
                    ByVal cShpNation As String,  _
                    ByVal cRegAdd1 As String,  _
                    ByVal cRegadd2 As String,  _
                    ByVal cRegAdd3 As String,  _
                    ByVal cRegCity As String,  _
                    ByVal cRegState As String,  _
                    ByVal cRegPinCode As String,  _
                    ByVal cRegNation As String,  _
                    ByVal cComm As String,  _
                    ByVal cRange As String) As GenPartyInfoRow
            Dim rowGenPartyInfoRow As GenPartyInfoRow = CType(Me.NewRow,GenPartyInfoRow)
            Dim columnValuesArray() As Object = New Object() {nPartyCode, cPartyName, cPartyAdd1, cPartyAdd2, cPartyAdd3, cPartyCity, cPartyState, cPartyNation, cPartyPin, cPartyCST, cPartyGST, cPartySTD, cPartyTel1, cPartyTel2, cPartyTelR1, cPartyTelR2, cPartyMob1, cPartyMob2, cPartyFax, cPartyFax2, nPartyType, nPartyGrp1, nPartyGrp2, cPartyWeb, cPartyMail, nPartyCast, cPartycomment, nDeact, cVendorCode, cShpAdd1, cShpAdd2, cShpAdd3, cShpCity, cShpState, cShpPinCode, cShpNation, cRegAdd1, cRegadd2, cRegAdd3, cRegCity, cRegState, cRegPinCode, cRegNation, cComm, cRange}
            rowGenPartyInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGenPartyInfoRow)
            Return rowGenPartyInfoRow
        End Function
        
    End Class
    
End Class
