Namespace PurchaseDetailTableAdapters
    
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class GenPartyInfoTableAdapter
        Inherits System.ComponentModel.Component
        
        Private WithEvents _adapter As System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As System.Data.SqlClient.SqlConnection
        
        Private _transaction As System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "GenPartyInfo"
            tableMapping.ColumnMappings.Add("nPartyCode", "nPartyCode")
            tableMapping.ColumnMappings.Add("cPartyName", "cPartyName")
            tableMapping.ColumnMappings.Add("cPartyAdd1", "cPartyAdd1")
            tableMapping.ColumnMappings.Add("cPartyAdd2", "cPartyAdd2")
            tableMapping.ColumnMappings.Add("cPartyAdd3", "cPartyAdd3")
            tableMapping.ColumnMappings.Add("cPartyCity", "cPartyCity")
            tableMapping.ColumnMappings.Add("cPartyState", "cPartyState")
            tableMapping.ColumnMappings.Add("cPartyNation", "cPartyNation")
            tableMapping.ColumnMappings.Add("cPartyPin", "cPartyPin")
            tableMapping.ColumnMappings.Add("cPartyCST", "cPartyCST")
            tableMapping.ColumnMappings.Add("cPartyGST", "cPartyGST")
            tableMapping.ColumnMappings.Add("cPartySTD", "cPartySTD")
            tableMapping.ColumnMappings.Add("cPartyTel1", "cPartyTel1")
            tableMapping.ColumnMappings.Add("cPartyTel2", "cPartyTel2")
            tableMapping.ColumnMappings.Add("cPartyTelR1", "cPartyTelR1")
            tableMapping.ColumnMappings.Add("cPartyTelR2", "cPartyTelR2")
            tableMapping.ColumnMappings.Add("cPartyMob1", "cPartyMob1")
            tableMapping.ColumnMappings.Add("cPartyMob2", "cPartyMob2")
            tableMapping.ColumnMappings.Add("cPartyFax", "cPartyFax")
            tableMapping.ColumnMappings.Add("cPartyFax2", "cPartyFax2")
            tableMapping.ColumnMappings.Add("nPartyType", "nPartyType")
            tableMapping.ColumnMappings.Add("nPartyGrp1", "nPartyGrp1")
            tableMapping.ColumnMappings.Add("nPartyGrp2", "nPartyGrp2")
            tableMapping.ColumnMappings.Add("cPartyWeb", "cPartyWeb")
            tableMapping.ColumnMappings.Add("cPartyMail", "cPartyMail")
            tableMapping.ColumnMappings.Add("nPartyCast", "nPartyCast")
            tableMapping.ColumnMappings.Add("cPartycomment", "cPartycomment")
            tableMapping.ColumnMappings.Add("nDeact", "nDeact")
            tableMapping.ColumnMappings.Add("cVendorCode", "cVendorCode")
            tableMapping.ColumnMappings.Add("cShpAdd1", "cShpAdd1")
            tableMapping.ColumnMappings.Add("cShpAdd2", "cShpAdd2")
            tableMapping.ColumnMappings.Add("cShpAdd3", "cShpAdd3")
            tableMapping.ColumnMappings.Add("cShpCity", "cShpCity")
            tableMapping.ColumnMappings.Add("cShpState", "cShpState")
            tableMapping.ColumnMappings.Add("cShpPinCode", "cShpPinCode")
            tableMapping.ColumnMappings.Add("cShpNation", "cShpNation")
            tableMapping.ColumnMappings.Add("cRegAdd1", "cRegAdd1")
            tableMapping.ColumnMappings.Add("cRegadd2", "cRegadd2")
            tableMapping.ColumnMappings.Add("cRegAdd3", "cRegAdd3")
            tableMapping.ColumnMappings.Add("cRegCity", "cRegCity")
            tableMapping.ColumnMappings.Add("cRegState", "cRegState")
            tableMapping.ColumnMappings.Add("cRegPinCode", "cRegPinCode")
            tableMapping.ColumnMappings.Add("cRegNation", "cRegNation")
            tableMapping.ColumnMappings.Add("cComm", "cComm")
            tableMapping.ColumnMappings.Add("cRange", "cRange")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[GenPartyInfo] WHERE (([nPartyCode] = @Original_nPartyCode) AN"& _ 
                "D ((@IsNull_cPartyName = 1 AND [cPartyName] IS NULL) OR ([cPartyName] = @Origina"& _ 
                "l_cPartyName)) AND ((@IsNull_cPartyAdd1 = 1 AND [cPartyAdd1] IS NULL) OR ([cPart"& _ 
                "yAdd1] = @Original_cPartyAdd1)) AND ((@IsNull_cPartyAdd2 = 1 AND [cPartyAdd2] IS"& _ 
                " NULL) OR ([cPartyAdd2] = @Original_cPartyAdd2)) AND ((@IsNull_cPartyAdd3 = 1 AN"& _ 
                "D [cPartyAdd3] IS NULL) OR ([cPartyAdd3] = @Original_cPartyAdd3)) AND ((@IsNull_"& _ 
                "cPartyCity = 1 AND [cPartyCity] IS NULL) OR ([cPartyCity] = @Original_cPartyCity"& _ 
                ")) AND ((@IsNull_cPartyState = 1 AND [cPartyState] IS NULL) OR ([cPartyState] = @"& _ 
                "Original_cPartyState)) AND ((@IsNull_cPartyNation = 1 AND [cPartyNation] IS NULL"& _ 
                ") OR ([cPartyNation] = @Original_cPartyNation)) AND ((@IsNull_cPartyPin = 1 AND "& _ 
                "[cPartyPin] IS NULL) OR ([cPartyPin] = @Original_cPartyPin)) AND ((@IsNull_cParty"& _ 
                "CST = 1 AND [cPartyCST] IS NULL) OR ([cPartyCST] = @Original_cPartyCST)) AND ((@I"& _ 
                "sNull_cPartyGST = 1 AND [cPartyGST] IS NULL) OR ([cPartyGST] = @Original_cPartyG"& _ 
                "ST)) AND ((@IsNull_cPartySTD = 1 AND [cPartySTD] IS NULL) OR ([cPartySTD] = @Ori"& _ 
                "ginal_cPartySTD)) AND ((@IsNull_cPartyTel1 = 1 AND [cPartyTel1] IS NULL) OR ([cP"& _ 
                "artyTel1] = @Original_cPartyTel1)) AND ((@IsNull_cPartyTel2 = 1 AND [cPartyTel2]"& _ 
                " IS NULL) OR ([cPartyTel2] = @Original_cPartyTel2)) AND ((@IsNull_cPartyTelR1 = 1"& _ 
                " AND [cPartyTelR1] IS NULL) OR ([cPartyTelR1] = @Original_cPartyTelR1)) AND ((@I"& _ 
                "sNull_cPartyTelR2 = 1 AND [cPartyTelR2] IS NULL) OR ([cPartyTelR2] = @Original_c"& _ 
                "PartyTelR2)) AND ((@IsNull_cPartyMob1 = 1 AND [cPartyMob1] IS NULL) OR ([cPartyMo"& _ 
                "b1] = @Original_cPartyMob1)) AND ((@IsNull_cPartyMob2 = 1 AND [cPartyMob2] IS NUL"& _ 
                "L) OR ([cPartyMob2] = @Original_cPartyMob2)) AND ((@IsNull_cPartyFax = 1 AND [cP"& _ 
                "artyFax] IS NULL) OR ([cPartyFax] = @Original_cPartyFax)) AND ((@IsNull_cPartyFa"& _ 
                "x2 = 1 AND [cPartyFax2] IS NULL) OR ([cPartyFax2] = @Original_cPartyFax2)) AND ("& _ 
                "(@IsNull_nPartyType = 1 AND [nPartyType] IS NULL) OR ([nPartyType] = @Original_n"& _ 
                "PartyType)) AND ((@IsNull_nPartyGrp1 = 1 AND [nPartyGrp1] IS NULL) OR ([nPartyGr"& _ 
                "p1] = @Original_nPartyGrp1)) AND ((@IsNull_nPartyGrp2 = 1 AND [nPartyGrp2] IS NUL"& _ 
                "L) OR ([nPartyGrp2] = @Original_nPartyGrp2)) AND ((@IsNull_cPartyWeb = 1 AND [cP"& _ 
                "artyWeb] IS NULL) OR ([cPartyWeb] = @Original_cPartyWeb)) AND ((@IsNull_cPartyMai"& _ 
                "l = 1 AND [cPartyMail] IS NULL) OR ([cPartyMail] = @Original_cPartyMail)) AND ((@"& _ 
                "IsNull_nPartyCast = 1 AND [nPartyCast] IS NULL) OR ([nPartyCast] = @Original_nPar"& _ 
                "tyCast)) AND ((@IsNull_cPartycomment = 1 AND [cPartycomment] IS NULL) OR ([cPartyc"& _ 
                "omment] = @Original_cPartycomment)) AND ((@IsNull_nDeact = 1 AND [nDeact] IS NULL"& _ 
                ") OR ([nDeact] = @Original_nDeact)) AND ((@IsNull_cVendorCode = 1 AND [cVendorCo"& _ 
                "de] IS NULL) OR ([cVendorCode] = @Original_cVendorCode)) AND ((@IsNull_cShpAdd1 "& _ 
                "= 1 AND [cShpAdd1] IS NULL) OR ([cShpAdd1] = @Original_cShpAdd1)) AND ((@IsNull_"& _ 
                "cShpAdd2 = 1 AND [cShpAdd2] IS NULL) OR ([cShpAdd2] = @Original_cShpAdd2)) AND ("& _ 
                "(@IsNull_cShpAdd3 = 1 AND [cShpAdd3] IS NULL) OR ([cShpAdd3] = @Original_cShpAdd"& _ 
                "3)) AND ((@IsNull_cShpCity = 1 AND [cShpCity] IS NULL) OR ([cShpCity] = @Origina"& _ 
                "l_cShpCity)) AND ((@IsNull_cShpState = 1 AND [cShpState] IS NULL) OR ([cShpState]"& _ 
                " = @Original_cShpState)) AND ((@IsNull_cShpPinCode = 1 AND [cShpPinCode] IS NULL)"& _ 
                " OR ([cShpPinCode] = @Original_cShpPinCode)) AND ((@IsNull_cShpNation = 1 AND [c"& _ 
                "ShpNation] IS NULL) OR ([cShpNation] = @Original_cShpNation)) AND ((@IsNull_cRegA"& _ 
                "dd1 = 1 AND [cRegAdd1] IS NULL) OR ([cRegAdd1] = @Original_cRegAdd1)) AND ((@IsNu"& _ 
                "ll_cRegadd2 = 1 AND [cRegadd2] IS NULL) OR ([cRegadd2] = @Original_cRegadd2)) AND"& _ 
                " ((@IsNull_cRegAdd3 = 1 AND [cRegAdd3] IS NULL) OR ([cRegAdd3] = @Original_cRegA"& _ 
                "dd3)) AND ((@IsNull_cRegCity = 1 AND [cRegCity] IS NULL) OR ([cRegCity] = @Origin"& _ 
                "al_cRegCity)) AND ((@IsNull_cRegState = 1 AND [cRegState] IS NULL) OR ([cRegState"& _ 
                "] = @Original_cRegState)) AND ((@IsNull_cRegPinCode = 1 AND [cRegPinCode] IS NULL"& _ 
                ") OR ([cRegPinCode] = @Original_cRegPinCode)) AND ((@IsNull_cRegNation = 1 AND [c"& _ 
                "RegNation] IS NULL) OR ([cRegNation] = @Original_cRegNation)) AND ((@IsNull_cComm"& _ 
                " = 1 AND [cComm] IS NULL) OR ([cComm] = @Original_cComm)) AND ((@IsNull_cRange = "& _ 
                "1 AND [cRange] IS NULL) OR ([cRange] = @Original_cRange)))"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_nPartyCode", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "nPartyCode", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cPartyName", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyName", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cPartyName", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyName", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cPartyAdd1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyAdd1", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cPartyAdd1", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyAdd1", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cPartyAdd2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyAdd2", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cPartyAdd2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyAdd2", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cPartyAdd3", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyAdd3", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cPartyAdd3", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyAdd3", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cPartyCity", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyCity", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cPartyCity", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyCity", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cPartyState", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyState", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cPartyState", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyState", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cPartyNation", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyNation", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cPartyNation", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyNation", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cPartyPin", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyPin", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cPartyPin", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyPin", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cPartyCST", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyCST", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cPartyCST", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyCST", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cPartyGST", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyGST", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cPartyGST", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyGST", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cPartySTD", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartySTD", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cPartySTD", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartySTD", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cPartyTel1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyTel1", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cPartyTel1", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyTel1", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cPartyTel2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyTel2", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cPartyTel2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyTel2", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cPartyTelR1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyTelR1", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cPartyTelR1", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyTelR1", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cPartyTelR2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyTelR2", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cPartyTelR2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyTelR2", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cPartyMob1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyMob1", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cPartyMob1", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyMob1", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cPartyMob2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyMob2", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cPartyMob2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyMob2", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cPartyFax", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyFax", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cPartyFax", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyFax", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cPartyFax2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyFax2", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cPartyFax2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyFax2", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_nPartyType", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "nPartyType", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_nPartyType", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "nPartyType", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_nPartyGrp1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "nPartyGrp1", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_nPartyGrp1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "nPartyGrp1", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_nPartyGrp2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "nPartyGrp2", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_nPartyGrp2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "nPartyGrp2", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cPartyWeb", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyWeb", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cPartyWeb", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyWeb", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cPartyMail", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyMail", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cPartyMail", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyMail", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_nPartyCast", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "nPartyCast", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_nPartyCast", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "nPartyCast", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cPartycomment", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartycomment", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cPartycomment", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartycomment", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_nDeact", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "nDeact", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_nDeact", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "nDeact", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cVendorCode", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cVendorCode", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cVendorCode", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cVendorCode", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cShpAdd1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cShpAdd1", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cShpAdd1", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cShpAdd1", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cShpAdd2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cShpAdd2", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cShpAdd2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cShpAdd2", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cShpAdd3", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cShpAdd3", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cShpAdd3", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cShpAdd3", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cShpCity", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cShpCity", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cShpCity", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cShpCity", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cShpState", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cShpState", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cShpState", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cShpState", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cShpPinCode", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cShpPinCode", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cShpPinCode", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cShpPinCode", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cShpNation", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cShpNation", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cShpNation", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cShpNation", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cRegAdd1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cRegAdd1", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cRegAdd1", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cRegAdd1", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cRegadd2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cRegadd2", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cRegadd2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cRegadd2", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cRegAdd3", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cRegAdd3", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cRegAdd3", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cRegAdd3", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cRegCity", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cRegCity", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cRegCity", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cRegCity", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cRegState", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cRegState", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cRegState", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cRegState", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cRegPinCode", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cRegPinCode", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cRegPinCode", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cRegPinCode", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cRegNation", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cRegNation", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cRegNation", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cRegNation", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cComm", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cComm", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cComm", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cComm", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cRange", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cRange", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cRange", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cRange", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[GenPartyInfo] ([nPartyCode], [cPartyName], [cPartyAdd1], [cPar"& _ 
                "tyAdd2], [cPartyAdd3], [cPartyCity], [cPartyState], [cPartyNation], [cPartyPin],"& _ 
                " [cPartyCST], [cPartyGST], [cPartySTD], [cPartyTel1], [cPartyTel2], [cPartyTelR1"& _ 
                "], [cPartyTelR2], [cPartyMob1], [cPartyMob2], [cPartyFax], [cPartyFax2], [nParty"& _ 
                "Type], [nPartyGrp1], [nPartyGrp2], [cPartyWeb], [cPartyMail], [nPartyCast], [cPa"& _ 
                "rtycomment], [nDeact], [cVendorCode], [cShpAdd1], [cShpAdd2], [cShpAdd3], [cShpC"& _ 
                "ity], [cShpState], [cShpPinCode], [cShpNation], [cRegAdd1], [cRegadd2], [cRegAdd"& _ 
                "3], [cRegCity], [cRegState], [cRegPinCode], [cRegNation], [cComm], [cRange]) VAL"& _ 
                "UES (@nPartyCode, @cPartyName, @cPartyAdd1, @cPartyAdd2, @cPartyAdd3, @cPartyCit"& _ 
                "y, @cPartyState, @cPartyNation, @cPartyPin, @cPartyCST, @cPartyGST, @cPartySTD, "& _ 
                "@cPartyTel1, @cPartyTel2, @cPartyTelR1, @cPartyTelR2, @cPartyMob1, @cPartyMob2, @"& _ 
                "cPartyFax, @cPartyFax2, @nPartyType, @nPartyGrp1, @nPartyGrp2, @cPartyWeb, @cPart"& _ 
                "yMail, @nPartyCast, @cPartycomment, @nDeact, @cVendorCode, @cShpAdd1, @cShpAdd2,"& _ 
                " @cShpAdd3, @cShpCity, @cShpState, @cShpPinCode, @cShpNation, @cRegAdd1, @cRegad"& _ 
                "d2, @cRegAdd3, @cRegCity, @cRegState, @cRegPinCode, @cRegNation, @cComm, @cRange"& _ 
                ");"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT nPartyCode, cPartyName, cPartyAdd1, cPartyAdd2, cPartyA"& _ 
                "dd3, cPartyCity, cPartyState, cPartyNation, cPartyPin, cPartyCST, cPartyGST, cPar"& _ 
                "tySTD, cPartyTel1, cPartyTel2, cPartyTelR1, cPartyTelR2, cPartyMob1, cPartyMob2,"& _ 
                " cPartyFax, cPartyFax2, nPartyType, nPartyGrp1, nPartyGrp2, cPartyWeb, cPartyMail"& _ 
                ", nPartyCast, cPartycomment, nDeact, cVendorCode, cShpAdd1, cShpAdd2, cShpAdd3, c"& _ 
                "ShpCity, cShpState, cShpPinCode, cShpNation, cRegAdd1, cRegadd2, cRegAdd3, cRegCi"& _ 
                "ty, cRegState, cRegPinCode, cRegNation, cComm, cRange FROM GenPartyInfo WHERE (n"& _ 
                "PartyCode = @nPartyCode)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@nPartyCode", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "nPartyCode", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cPartyName", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyName", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cPartyAdd1", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyAdd1", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cPartyAdd2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyAdd2", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cPartyAdd3", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyAdd3", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cPartyCity", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyCity", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cPartyState", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyState", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cPartyNation", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyNation", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cPartyPin", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyPin", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cPartyCST", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyCST", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cPartyGST", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyGST", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cPartySTD", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartySTD", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cPartyTel1", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyTel1", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cPartyTel2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyTel2", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cPartyTelR1", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyTelR1", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cPartyTelR2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyTelR2", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cPartyMob1", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyMob1", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cPartyMob2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyMob2", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cPartyFax", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyFax", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cPartyFax2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyFax2", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@nPartyType", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "nPartyType", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@nPartyGrp1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "nPartyGrp1", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@nPartyGrp2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "nPartyGrp2", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cPartyWeb", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyWeb", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cPartyMail", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyMail", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@nPartyCast", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "nPartyCast", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cPartycomment", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartycomment", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@nDeact", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "nDeact", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cVendorCode", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cVendorCode", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cShpAdd1", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cShpAdd1", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cShpAdd2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cShpAdd2", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cShpAdd3", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cShpAdd3", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cShpCity", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cShpCity", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cShpState", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cShpState", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cShpPinCode", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cShpPinCode", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cShpNation", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cShpNation", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cRegAdd1", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cRegAdd1", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cRegadd2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cRegadd2", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cRegAdd3", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cRegAdd3", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cRegCity", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cRegCity", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cRegState", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cRegState", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cRegPinCode", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cRegPinCode", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cRegNation", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cRegNation", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cComm", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cComm", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cRange", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cRange", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[GenPartyInfo] SET [nPartyCode] = @nPartyCode, [cPartyName] = @cPart"& _ 
                "yName, [cPartyAdd1] = @cPartyAdd1, [cPartyAdd2] = @cPartyAdd2, [cPartyAdd3] = @c"& _ 
                "PartyAdd3, [cPartyCity] = @cPartyCity, [cPartyState] = @cPartyState, [cPartyNati"& _ 
                "on] = @cPartyNation, [cPartyPin] = @cPartyPin, [cPartyCST] = @cPartyCST, [cParty"& _ 
                "GST] = @cPartyGST, [cPartySTD] = @cPartySTD, [cPartyTel1] = @cPartyTel1, [cParty"& _ 
                "Tel2] = @cPartyTel2, [cPartyTelR1] = @cPartyTelR1, [cPartyTelR2] = @cPartyTelR2,"& _ 
                " [cPartyMob1] = @cPartyMob1, [cPartyMob2] = @cPartyMob2, [cPartyFax] = @cPartyFa"& _ 
                "x, [cPartyFax2] = @cPartyFax2, [nPartyType] = @nPartyType, [nPartyGrp1] = @nPart"& _ 
                "yGrp1, [nPartyGrp2] = @nPartyGrp2, [cPartyWeb] = @cPartyWeb, [cPartyMail] = @cPar"& _ 
                "tyMail, [nPartyCast] = @nPartyCast, [cPartycomment] = @cPartycomment, [nDeact] = "& _ 
                "@nDeact, [cVendorCode] = @cVendorCode, [cShpAdd1] = @cShpAdd1, [cShpAdd2] = @cShp"& _ 
                "Add2, [cShpAdd3] = @cShpAdd3, [cShpCity] = @cShpCity, [cShpState] = @cShpState, ["& _ 
                "cShpPinCode] = @cShpPinCode, [cShpNation] = @cShpNation, [cRegAdd1] = @cRegAdd1,"& _ 
                " [cRegadd2] = @cRegadd2, [cRegAdd3] = @cRegAdd3, [cRegCity] = @cRegCity, [cRegSt"& _ 
                "ate] = @cRegState, [cRegPinCode] = @cRegPinCode, [cRegNation] = @cRegNation, [cC"& _ 
                "omm] = @cComm, [cRange] = @cRange WHERE (([nPartyCode] = @Original_nPartyCode) A"& _ 
                "ND ((@IsNull_cPartyName = 1 AND [cPartyName] IS NULL) OR ([cPartyName] = @Origin"& _ 
                "al_cPartyName)) AND ((@IsNull_cPartyAdd1 = 1 AND [cPartyAdd1] IS NULL) OR ([cPar"& _ 
                "tyAdd1] = @Original_cPartyAdd1)) AND ((@IsNull_cPartyAdd2 = 1 AND [cPartyAdd2] "& _ 
                "IS NULL) OR ([cPartyAdd2] = @Original_cPartyAdd2)) AND ((@IsNull_cPartyAdd3 = 1 "& _ 
                "AND [cPartyAdd3] IS NULL) OR ([cPartyAdd3] = @Original_cPartyAdd3)) AND ((@IsNul"& _ 
                "l_cPartyCity = 1 AND [cPartyCity] IS NULL) OR ([cPartyCity] = @Original_cPartyCi"& _ 
                "ty)) AND ((@IsNull_cPartyState = 1 AND [cPartyState] IS NULL) OR ([cPartyState] "& _ 
                "= @Original_cPartyState)) AND ((@IsNull_cPartyNation = 1 AND [cPartyNation] IS N"& _ 
                "ULL) OR ([cPartyNation] = @Original_cPartyNation)) AND ((@IsNull_cPartyPin = 1 A"& _ 
                "ND [cPartyPin] IS NULL) OR ([cPartyPin] = @Original_cPartyPin)) AND ((@IsNull_cP"& _ 
                "artyCST = 1 AND [cPartyCST] IS NULL) OR ([cPartyCST] = @Original_cPartyCST)) AND"& _ 
                " ((@IsNull_cPartyGST = 1 AND [cPartyGST] IS NULL) OR ([cPartyGST] = @Original_cP"& _ 
                "artyGST)) AND ((@IsNull_cPartySTD = 1 AND [cPartySTD] IS NULL) OR ([cPartySTD] ="& _ 
                " @Original_cPartySTD)) AND ((@IsNull_cPartyTel1 = 1 AND [cPartyTel1] IS NULL) OR"& _ 
                " ([cPartyTel1] = @Original_cPartyTel1)) AND ((@IsNull_cPartyTel2 = 1 AND [cParty"& _ 
                "Tel2] IS NULL) OR ([cPartyTel2] = @Original_cPartyTel2)) AND ((@IsNull_cPartyTel"& _ 
                "R1 = 1 AND [cPartyTelR1] IS NULL) OR ([cPartyTelR1] = @Original_cPartyTelR1)) AND"& _ 
                " ((@IsNull_cPartyTelR2 = 1 AND [cPartyTelR2] IS NULL) OR ([cPartyTelR2] = @Origi"& _ 
                "nal_cPartyTelR2)) AND ((@IsNull_cPartyMob1 = 1 AND [cPartyMob1] IS NULL) OR ([cP"& _ 
                "artyMob1] = @Original_cPartyMob1)) AND ((@IsNull_cPartyMob2 = 1 AND [cPartyMob2]"& _ 
                " IS NULL) OR ([cPartyMob2] = @Original_cPartyMob2)) AND ((@IsNull_cPartyFax = 1 "& _ 
                "AND [cPartyFax] IS NULL) OR ([cPartyFax] = @Original_cPartyFax)) AND ((@IsNull_cP"& _ 
                "artyFax2 = 1 AND [cPartyFax2] IS NULL) OR ([cPartyFax2] = @Original_cPartyFax2"& _ 
                ")) AND ((@IsNull_nPartyType = 1 AND [nPartyType] IS NULL) OR ([nPartyType] = @Or"& _ 
                "iginal_nPartyType)) AND ((@IsNull_nPartyGrp1 = 1 AND [nPartyGrp1] IS NULL) OR ("& _ 
                "[nPartyGrp1] = @Original_nPartyGrp1)) AND ((@IsNull_nPartyGrp2 = 1 AND [nPartyG"& _ 
                "rp2] IS NULL) OR ([nPartyGrp2] = @Original_nPartyGrp2)) AND ((@IsNull_cPartyWeb "& _ 
                "= 1 AND [cPartyWeb] IS NULL) OR ([cPartyWeb] = @Original_cPartyWeb)) AND ((@IsNu"& _ 
                "ll_cPartyMail = 1 AND [cPartyMail] IS NULL) OR ([cPartyMail] = @Original_cPartyM"& _ 
                "ail)) AND ((@IsNull_nPartyCast = 1 AND [nPartyCast] IS NULL) OR ([nPartyCast] = "& _ 
                "@Original_nPartyCast)) AND ((@IsNull_cPartycomment = 1 AND [cPartycomment] IS NU"& _ 
                "LL) OR ([cPartycomment] = @Original_cPartycomment)) AND ((@IsNull_nDeact = 1 AND"& _ 
                " [nDeact] IS NULL) OR ([nDeact] = @Original_nDeact)) AND ((@IsNull_cVendorCode ="& _ 
                " 1 AND [cVendorCode] IS NULL) OR ([cVendorCode] = @Original_cVendorCode)) AND (("& _ 
                "@IsNull_cShpAdd1 = 1 AND [cShpAdd1] IS NULL) OR ([cShpAdd1] = @Original_cShpAdd1"& _ 
                ")) AND ((@IsNull_cShpAdd2 = 1 AND [cShpAdd2] IS NULL) OR ([cShpAdd2] = @Original"& _ 
                "_cShpAdd2)) AND ((@IsNull_cShpAdd3 = 1 AND [cShpAdd3] IS NULL) OR ([cShpAdd3] = "& _ 
                "@Original_cShpAdd3)) AND ((@IsNull_cShpCity = 1 AND [cShpCity] IS NULL) OR ([cSh"& _ 
                "pCity] = @Original_cShpCity)) AND ((@IsNull_cShpState = 1 AND [cShpState] IS NUL"& _ 
                "L) OR ([cShpState] = @Original_cShpState)) AND ((@IsNull_cShpPinCode = 1 AND [cS"& _ 
                "hpPinCode] IS NULL) OR ([cShpPinCode] = @Original_cShpPinCode)) AND ((@IsNull_cS"& _ 
                "hpNation = 1 AND [cShpNation] IS NULL) OR ([cShpNation] = @Original_cShpNation)) "& _ 
                "AND ((@IsNull_cRegAdd1 = 1 AND [cRegAdd1] IS NULL) OR ([cRegAdd1] = @Original_cRe"& _ 
                "gAdd1)) AND ((@IsNull_cRegadd2 = 1 AND [cRegadd2] IS NULL) OR ([cRegadd2] = @Ori"& _ 
                "ginal_cRegadd2)) AND ((@IsNull_cRegAdd3 = 1 AND [cRegAdd3] IS NULL) OR ([cRegAdd"& _ 
                "3] = @Original_cRegAdd3)) AND ((@IsNull_cRegCity = 1 AND [cRegCity] IS NULL) OR "& _ 
                "([cRegCity] = @Original_cRegCity)) AND ((@IsNull_cRegState = 1 AND [cRegState] IS"& _ 
                " NULL) OR ([cRegState] = @Original_cRegState)) AND ((@IsNull_cRegPinCode = 1 AND "& _ 
                "[cRegPinCode] IS NULL) OR ([cRegPinCode] = @Original_cRegPinCode)) AND ((@IsNull_"& _ 
                "cRegNation = 1 AND [cRegNation] IS NULL) OR ([cRegNation] = @Original_cRegNation)"& _ 
                ") AND ((@IsNull_cComm = 1 AND [cComm] IS NULL) OR ([cComm] = @Original_cComm)) AN"& _ 
                "D ((@IsNull_cRange = 1 AND [cRange] IS NULL) OR ([cRange] = @Original_cRange)));"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT nPartyCode, cPartyName, cPartyAdd1, cPartyAdd2, cPartyAdd3,"& _ 
                " cPartyCity, cPartyState, cPartyNation, cPartyPin, cPartyCST, cPartyGST, cPartySTD"& _ 
                ", cPartyTel1, cPartyTel2, cPartyTelR1, cPartyTelR2, cPartyMob1, cPartyMob2, cPart"& _ 
                "yFax, cPartyFax2, nPartyType, nPartyGrp1, nPartyGrp2, cPartyWeb, cPartyMail, nPar"& _ 
                "tyCast, cPartycomment, nDeact, cVendorCode, cShpAdd1, cShpAdd2, cShpAdd3, cShpCit"& _ 
                "y, cShpState, cShpPinCode, cShpNation, cRegAdd1, cRegadd2, cRegAdd3, cRegCity, cR"& _ 
                "egState, cRegPinCode, cRegNation, cComm, cRange FROM GenPartyInfo WHERE (nPartyC"& _ 
                "ode = @nPartyCode)"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@nPartyCode", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "nPartyCode", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cPartyName", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyName", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cPartyAdd1", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyAdd1", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cPartyAdd2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyAdd2", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cPartyAdd3", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyAdd3", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cPartyCity", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyCity", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cPartyState", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyState", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cPartyNation", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyNation", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cPartyPin", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyPin", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cPartyCST", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyCST", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cPartyGST", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyGST", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cPartySTD", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartySTD", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cPartyTel1", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyTel1", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cPartyTel2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyTel2", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cPartyTelR1", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyTelR1", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cPartyTelR2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyTelR2", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cPartyMob1", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyMob1", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cPartyMob2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyMob2", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cPartyFax", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyFax", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cPartyFax2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyFax2", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@nPartyType", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "nPartyType", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@nPartyGrp1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "nPartyGrp1", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@nPartyGrp2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "nPartyGrp2", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cPartyWeb", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyWeb", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cPartyMail", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyMail", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@nPartyCast", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "nPartyCast", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cPartycomment", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartycomment", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@nDeact", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "nDeact", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cVendorCode", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cVendorCode", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cShpAdd1", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cShpAdd1", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cShpAdd2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cShpAdd2", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cShpAdd3", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cShpAdd3", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cShpCity", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cShpCity", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cShpState", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cShpState", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cShpPinCode", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cShpPinCode", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cShpNation", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cShpNation", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cRegAdd1", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cRegAdd1", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cRegadd2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cRegadd2", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cRegAdd3", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cRegAdd3", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cRegCity", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cRegCity", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cRegState", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cRegState", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cRegPinCode", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cRegPinCode", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cRegNation", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cRegNation", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cComm", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cComm", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cRange", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cRange", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_nPartyCode", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "nPartyCode", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cPartyName", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyName", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cPartyName", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyName", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cPartyAdd1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyAdd1", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cPartyAdd1", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyAdd1", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cPartyAdd2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyAdd2", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cPartyAdd2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyAdd2", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cPartyAdd3", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyAdd3", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cPartyAdd3", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyAdd3", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cPartyCity", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyCity", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cPartyCity", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyCity", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cPartyState", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyState", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cPartyState", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyState", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cPartyNation", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyNation", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cPartyNation", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyNation", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cPartyPin", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyPin", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cPartyPin", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyPin", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cPartyCST", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyCST", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cPartyCST", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyCST", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cPartyGST", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyGST", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cPartyGST", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyGST", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cPartySTD", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartySTD", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cPartySTD", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartySTD", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cPartyTel1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyTel1", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cPartyTel1", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyTel1", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cPartyTel2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyTel2", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cPartyTel2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyTel2", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cPartyTelR1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyTelR1", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cPartyTelR1", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyTelR1", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cPartyTelR2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyTelR2", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cPartyTelR2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyTelR2", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cPartyMob1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyMob1", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cPartyMob1", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyMob1", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cPartyMob2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyMob2", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cPartyMob2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyMob2", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cPartyFax", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyFax", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cPartyFax", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyFax", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cPartyFax2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyFax2", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cPartyFax2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyFax2", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_nPartyType", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "nPartyType", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_nPartyType", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "nPartyType", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_nPartyGrp1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "nPartyGrp1", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_nPartyGrp1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "nPartyGrp1", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_nPartyGrp2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "nPartyGrp2", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_nPartyGrp2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "nPartyGrp2", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cPartyWeb", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyWeb", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cPartyWeb", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyWeb", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cPartyMail", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyMail", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cPartyMail", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartyMail", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_nPartyCast", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "nPartyCast", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_nPartyCast", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "nPartyCast", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cPartycomment", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartycomment", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cPartycomment", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cPartycomment", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_nDeact", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "nDeact", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_nDeact", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "nDeact", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cVendorCode", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cVendorCode", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cVendorCode", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cVendorCode", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cShpAdd1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cShpAdd1", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cShpAdd1", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cShpAdd1", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cShpAdd2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cShpAdd2", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cShpAdd2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cShpAdd2", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cShpAdd3", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cShpAdd3", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cShpAdd3", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cShpAdd3", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cShpCity", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cShpCity", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cShpCity", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cShpCity", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cShpState", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cShpState", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cShpState", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cShpState", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cShpPinCode", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cShpPinCode", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cShpPinCode", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cShpPinCode", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cShpNation", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cShpNation", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cShpNation", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cShpNation", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cRegAdd1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cRegAdd1", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cRegAdd1", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cRegAdd1", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cRegadd2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cRegadd2", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cRegadd2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cRegadd2", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cRegAdd3", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cRegAdd3", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cRegAdd3", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cRegAdd3", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cRegCity", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cRegCity", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cRegCity", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cRegCity", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cRegState", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cRegState", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cRegState", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cRegState", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cRegPinCode", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cRegPinCode", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cRegPinCode", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cRegPinCode", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cRegNation", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cRegNation", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cRegNation", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cRegNation", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cComm", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cComm", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cComm", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cComm", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_cRange", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cRange", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cRange", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "cRange", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.ZenraLin.My.MySettings.Default.CoffeeConnectionString
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT nPartyCode, cPartyName, cPartyAdd1, cPartyAdd2, cPartyAdd3, cPartyCity, cP"& _ 
                "artyState, cPartyNation, cPartyPin, cPartyCST, cPartyGST, cPartySTD, cPartyTel1, "& _ 
                "cPartyTel2, cPartyTelR1, cPartyTelR2, cPartyMob1, cPartyMob2, cPartyFax, cPartyF"& _ 
                "ax2, nPartyType, nPartyGrp1, nPartyGrp2, cPartyWeb, cPartyMail, nPartyCast, cPar"& _ 
                "tycomment, nDeact, cVendorCode, cShpAdd1, cShpAdd2, cShpAdd3, cShpCity, cShpState"& _ 
                ", cShpPinCode, cShpNation, cRegAdd1, cRegadd2, cRegAdd3, cRegCity, cRegState, cRe"& _ 
                "gPinCode, cRegNation, cComm, cRange FROM dbo.GenPartyInfo"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As PurchaseDetail.GenPartyInfoDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As PurchaseDetail.GenPartyInfoDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As PurchaseDetail.GenPartyInfoDataTable = New PurchaseDetail.GenPartyInfoDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As PurchaseDetail.GenPartyInfoDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As PurchaseDetail) As Integer
            Return Me.Adapter.Update(dataSet, "GenPartyInfo")
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New System.Data.DataRow() {dataRow})
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_nPartyCode As Integer, ByVal Original_cPartyName As String, ByVal Original_cPartyAdd1 As String, ByVal Original_cPartyAdd2 As String, ByVal Original_cPartyAdd3 As String, ByVal Original_cPartyCity As String, ByVal Original_cPartyState As String, ByVal Original_cPartyNation As String, ByVal Original_cPartyPin As String, ByVal Original_cPartyCST As String, ByVal Original_cPartyGST As String, ByVal Original_cPartySTD As String, ByVal Original_cPartyTel1 As String, ByVal Original_cPartyTel2 As String, ByVal Original_cPartyTelR1 As String, ByVal Original_cPartyTelR2 As String, ByVal Original_cPartyMob1 As String, ByVal Original_cPartyMob2 As String, ByVal Original_cPartyFax As String, ByVal Original_cPartyFax2 As String, ByVal Original_nPartyType As System.Nullable(Of Integer), ByVal Original_nPartyGrp1 As System.Nullable(Of Integer), ByVal Original_nPartyGrp2 As System.Nullable(Of Integer), ByVal Original_cPartyWeb As String, ByVal Original_cPartyMail As String, ByVal Original_nPartyCast As System.Nullable(Of Integer), ByVal Original_cPartycomment As String, ByVal Original_nDeact As System.Nullable(Of Integer), ByVal Original_cVendorCode As String, ByVal Original_cShpAdd1 As String, ByVal Original_cShpAdd2 As String, ByVal Original_cShpAdd3 As String, ByVal Original_cShpCity As String, ByVal Original_cShpState As String, ByVal Original_cShpPinCode As String, ByVal Original_cShpNation As String, ByVal Original_cRegAdd1 As String, ByVal Original_cRegadd2 As String, ByVal Original_cRegAdd3 As String, ByVal Original_cRegCity As String, ByVal Original_cRegState As String, ByVal Original_cRegPinCode As String, ByVal Original_cRegNation As String, ByVal Original_cComm As String, ByVal Original_cRange As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_nPartyCode,Integer)
            If (Original_cPartyName Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_cPartyName,String)
            End If
            If (Original_cPartyAdd1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_cPartyAdd1,String)
            End If
            If (Original_cPartyAdd2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_cPartyAdd2,String)
            End If
            If (Original_cPartyAdd3 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_cPartyAdd3,String)
            End If
            If (Original_cPartyCity Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_cPartyCity,String)
            End If
            If (Original_cPartyState Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_cPartyState,String)
            End If
            If (Original_cPartyNation Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_cPartyNation,String)
            End If
            If (Original_cPartyPin Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_cPartyPin,String)
            End If
            If (Original_cPartyCST Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_cPartyCST,String)
            End If
            If (Original_cPartyGST Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_cPartyGST,String)
            End If
            If (Original_cPartySTD Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_cPartySTD,String)
            End If
            If (Original_cPartyTel1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_cPartyTel1,String)
            End If
            If (Original_cPartyTel2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_cPartyTel2,String)
            End If
            If (Original_cPartyTelR1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_cPartyTelR1,String)
            End If
            If (Original_cPartyTelR2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_cPartyTelR2,String)
            End If
            If (Original_cPartyMob1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_cPartyMob1,String)
            End If
            If (Original_cPartyMob2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_cPartyMob2,String)
            End If
            If (Original_cPartyFax Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_cPartyFax,String)
            End If
            If (Original_cPartyFax2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(38).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_cPartyFax2,String)
            End If
            If (Original_nPartyType.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_nPartyType.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = System.DBNull.Value
            End If
            If (Original_nPartyGrp1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_nPartyGrp1.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = System.DBNull.Value
            End If
            If (Original_nPartyGrp2.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_nPartyGrp2.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(44).Value = System.DBNull.Value
            End If
            If (Original_cPartyWeb Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(46).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_cPartyWeb,String)
            End If
            If (Original_cPartyMail Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(48).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_cPartyMail,String)
            End If
            If (Original_nPartyCast.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_nPartyCast.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(50).Value = System.DBNull.Value
            End If
            If (Original_cPartycomment Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(52).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_cPartycomment,String)
            End If
            If (Original_nDeact.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_nDeact.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(54).Value = System.DBNull.Value
            End If
            If (Original_cVendorCode Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(55).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(56).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(55).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(56).Value = CType(Original_cVendorCode,String)
            End If
            If (Original_cShpAdd1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(57).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(58).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(57).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(58).Value = CType(Original_cShpAdd1,String)
            End If
            If (Original_cShpAdd2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(59).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(60).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(59).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(60).Value = CType(Original_cShpAdd2,String)
            End If
            If (Original_cShpAdd3 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(61).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(62).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(62).Value = CType(Original_cShpAdd3,String)
            End If
            If (Original_cShpCity Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(64).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(64).Value = CType(Original_cShpCity,String)
            End If
            If (Original_cShpState Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(66).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(66).Value = CType(Original_cShpState,String)
            End If
            If (Original_cShpPinCode Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(68).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(68).Value = CType(Original_cShpPinCode,String)
            End If
            If (Original_cShpNation Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(70).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(70).Value = CType(Original_cShpNation,String)
            End If
            If (Original_cRegAdd1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(72).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(72).Value = CType(Original_cRegAdd1,String)
            End If
            If (Original_cRegadd2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(74).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(74).Value = CType(Original_cRegadd2,String)
            End If
            If (Original_cRegAdd3 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(76).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(76).Value = CType(Original_cRegAdd3,String)
            End If
            If (Original_cRegCity Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(78).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(78).Value = CType(Original_cRegCity,String)
            End If
            If (Original_cRegState Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(80).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(80).Value = CType(Original_cRegState,String)
            End If
            If (Original_cRegPinCode Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(82).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(82).Value = CType(Original_cRegPinCode,String)
            End If
            If (Original_cRegNation Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(84).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(84).Value = CType(Original_cRegNation,String)
            End If
            If (Original_cComm Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(86).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(86).Value = CType(Original_cComm,String)
            End If
            If (Original_cRange Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(88).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(88).Value = CType(Original_cRange,String)
            End If
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal nPartyCode As Integer, ByVal cPartyName As String, ByVal cPartyAdd1 As String, ByVal cPartyAdd2 As String, ByVal cPartyAdd3 As String, ByVal cPartyCity As String, ByVal cPartyState As String, ByVal cPartyNation As String, ByVal cPartyPin As String, ByVal cPartyCST As String, ByVal cPartyGST As String, ByVal cPartySTD As String, ByVal cPartyTel1 As String, ByVal cPartyTel2 As String, ByVal cPartyTelR1 As String, ByVal cPartyTelR2 As String, ByVal cPartyMob1 As String, ByVal cPartyMob2 As String, ByVal cPartyFax As String, ByVal cPartyFax2 As String, ByVal nPartyType As System.Nullable(Of Integer), ByVal nPartyGrp1 As System.Nullable(Of Integer), ByVal nPartyGrp2 As System.Nullable(Of Integer), ByVal cPartyWeb As String, ByVal cPartyMail As String, ByVal nPartyCast As System.Nullable(Of Integer), ByVal cPartycomment As String, ByVal nDeact As System.Nullable(Of Integer), ByVal cVendorCode As String, ByVal cShpAdd1 As String, ByVal cShpAdd2 As String, ByVal cShpAdd3 As String, ByVal cShpCity As String, ByVal cShpState As String, ByVal cShpPinCode As String, ByVal cShpNation As String, ByVal cRegAdd1 As String, ByVal cRegadd2 As String, ByVal cRegAdd3 As String, ByVal cRegCity As String, ByVal cRegState As String, ByVal cRegPinCode As String, ByVal cRegNation As String, ByVal cComm As String, ByVal cRange As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(nPartyCode,Integer)
            If (cPartyName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(cPartyName,String)
            End If
            If (cPartyAdd1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(cPartyAdd1,String)
            End If
            If (cPartyAdd2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(cPartyAdd2,String)
            End If
            If (cPartyAdd3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(cPartyAdd3,String)
            End If
            If (cPartyCity Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(cPartyCity,String)
            End If
            If (cPartyState Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(cPartyState,String)
            End If
            If (cPartyNation Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(cPartyNation,String)
            End If
            If (cPartyPin Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(cPartyPin,String)
            End If
            If (cPartyCST Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(cPartyCST,String)
            End If
            If (cPartyGST Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(cPartyGST,String)
            End If
            If (cPartySTD Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(cPartySTD,String)
            End If
            If (cPartyTel1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(cPartyTel1,String)
            End If
            If (cPartyTel2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(cPartyTel2,String)
            End If
            If (cPartyTelR1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(cPartyTelR1,String)
            End If
            If (cPartyTelR2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(cPartyTelR2,String)
            End If
            If (cPartyMob1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(cPartyMob1,String)
            End If
            If (cPartyMob2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(cPartyMob2,String)
            End If
            If (cPartyFax Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(cPartyFax,String)
            End If
            If (cPartyFax2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(cPartyFax2,String)
            End If
            If (nPartyType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(nPartyType.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = System.DBNull.Value
            End If
            If (nPartyGrp1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(nPartyGrp1.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = System.DBNull.Value
            End If
            If (nPartyGrp2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(nPartyGrp2.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = System.DBNull.Value
            End If
            If (cPartyWeb Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(cPartyWeb,String)
            End If
            If (cPartyMail Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(cPartyMail,String)
            End If
            If (nPartyCast.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(nPartyCast.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = System.DBNull.Value
            End If
            If (cPartycomment Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(cPartycomment,String)
            End If
            If (nDeact.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(nDeact.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = System.DBNull.Value
            End If
            If (cVendorCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(cVendorCode,String)
            End If
            If (cShpAdd1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(cShpAdd1,String)
            End If
            If (cShpAdd2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(cShpAdd2,String)
            End If
            If (cShpAdd3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(cShpAdd3,String)
            End If
            If (cShpCity Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(cShpCity,String)
            End If
            If (cShpState Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(cShpState,String)
            End If
            If (cShpPinCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(cShpPinCode,String)
            End If
            If (cShpNation Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(cShpNation,String)
            End If
            If (cRegAdd1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(cRegAdd1,String)
            End If
            If (cRegadd2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(cRegadd2,String)
            End If
            If (cRegAdd3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(cRegAdd3,String)
            End If
            If (cRegCity Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(cRegCity,String)
            End If
            If (cRegState Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(cRegState,String)
            End If
            If (cRegPinCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(cRegPinCode,String)
            End If
            If (cRegNation Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(cRegNation,String)
            End If
            If (cComm Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(cComm,String)
            End If
            If (cRange Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(cRange,String)
            End If
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal nPartyCode As Integer, ByVal cPartyName As String, ByVal cPartyAdd1 As String, ByVal cPartyAdd2 As String, ByVal cPartyAdd3 As String, ByVal cPartyCity As String, ByVal cPartyState As String, ByVal cPartyNation As String, ByVal cPartyPin As String, ByVal cPartyCST As String, ByVal cPartyGST As String, ByVal cPartySTD As String, ByVal cPartyTel1 As String, ByVal cPartyTel2 As String, ByVal cPartyTelR1 As String, ByVal cPartyTelR2 As String, ByVal cPartyMob1 As String, ByVal cPartyMob2 As String, ByVal cPartyFax As String, ByVal cPartyFax2 As String, ByVal nPartyType As System.Nullable(Of Integer), ByVal nPartyGrp1 As System.Nullable(Of Integer), ByVal nPartyGrp2 As System.Nullable(Of Integer), ByVal cPartyWeb As String, ByVal cPartyMail As String, ByVal nPartyCast As System.Nullable(Of Integer), ByVal cPartycomment As String, ByVal nDeact As System.Nullable(Of Integer), ByVal cVendorCode As String, ByVal cShpAdd1 As String, ByVal cShpAdd2 As String, ByVal cShpAdd3 As String, ByVal cShpCity As String, ByVal cShpState As String, ByVal cShpPinCode As String, ByVal cShpNation As String, ByVal cRegAdd1 As String, ByVal cRegadd2 As String, ByVal cRegAdd3 As String, ByVal cRegCity As String, ByVal cRegState As String, ByVal cRegPinCode As String, ByVal cRegNation As String, ByVal cComm As String, ByVal cRange As String, ByVal Original_nPartyCode As Integer, ByVal Original_cPartyName As String, ByVal Original_cPartyAdd1 As String, ByVal Original_cPartyAdd2 As String, ByVal Original_cPartyAdd3 As String, ByVal Original_cPartyCity As String, ByVal Original_cPartyState As String, ByVal Original_cPartyNation As String, ByVal Original_cPartyPin As String, ByVal Original_cPartyCST As String, ByVal Original_cPartyGST As String, ByVal Original_cPartySTD As String, ByVal Original_cPartyTel1 As String, ByVal Original_cPartyTel2 As String, ByVal Original_cPartyTelR1 As String, ByVal Original_cPartyTelR2 As String, ByVal Original_cPartyMob1 As String, ByVal Original_cPartyMob2 As String, ByVal Original_cPartyFax As String, ByVal Original_cPartyFax2 As String, ByVal Original_nPartyType As System.Nullable(Of Integer), ByVal Original_nPartyGrp1 As System.Nullable(Of Integer), ByVal Original_nPartyGrp2 As System.Nullable(Of Integer), ByVal Original_cPartyWeb As String, ByVal Original_cPartyMail As String, ByVal Original_nPartyCast As System.Nullable(Of Integer), ByVal Original_cPartycomment As String, ByVal Original_nDeact As System.Nullable(Of Integer), ByVal Original_cVendorCode As String, ByVal Original_cShpAdd1 As String, ByVal Original_cShpAdd2 As String, ByVal Original_cShpAdd3 As String, ByVal Original_cShpCity As String, ByVal Original_cShpState As String, ByVal Original_cShpPinCode As String, ByVal Original_cShpNation As String, ByVal Original_cRegAdd1 As String, ByVal Original_cRegadd2 As String, ByVal Original_cRegAdd3 As String, ByVal Original_cRegCity As String, ByVal Original_cRegState As String, ByVal Original_cRegPinCode As String, ByVal Original_cRegNation As String, ByVal Original_cComm As String, ByVal Original_cRange As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(nPartyCode,Integer)
            If (cPartyName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(cPartyName,String)
            End If
            If (cPartyAdd1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(cPartyAdd1,String)
            End If
            If (cPartyAdd2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(cPartyAdd2,String)
            End If
            If (cPartyAdd3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(cPartyAdd3,String)
            End If
            If (cPartyCity Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(cPartyCity,String)
            End If
            If (cPartyState Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(cPartyState,String)
            End If
            If (cPartyNation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(cPartyNation,String)
            End If
            If (cPartyPin Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(cPartyPin,String)
            End If
            If (cPartyCST Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(cPartyCST,String)
            End If
            If (cPartyGST Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(cPartyGST,String)
            End If
            If (cPartySTD Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(cPartySTD,String)
            End If
            If (cPartyTel1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(cPartyTel1,String)
            End If
            If (cPartyTel2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(cPartyTel2,String)
            End If
            If (cPartyTelR1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(cPartyTelR1,String)
            End If
            If (cPartyTelR2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(cPartyTelR2,String)
            End If
            If (cPartyMob1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(cPartyMob1,String)
            End If
            If (cPartyMob2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(cPartyMob2,String)
            End If
            If (cPartyFax Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(cPartyFax,String)
            End If
            If (cPartyFax2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(cPartyFax2,String)
            End If
            If (nPartyType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(nPartyType.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = System.DBNull.Value
            End If
            If (nPartyGrp1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(nPartyGrp1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = System.DBNull.Value
            End If
            If (nPartyGrp2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(nPartyGrp2.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = System.DBNull.Value
            End If
            If (cPartyWeb Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(cPartyWeb,String)
            End If
            If (cPartyMail Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(cPartyMail,String)
            End If
            If (nPartyCast.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(nPartyCast.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = System.DBNull.Value
            End If
            If (cPartycomment Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(cPartycomment,String)
            End If
            If (nDeact.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(nDeact.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = System.DBNull.Value
            End If
            If (cVendorCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(cVendorCode,String)
            End If
            If (cShpAdd1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(cShpAdd1,String)
            End If
            If (cShpAdd2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(cShpAdd2,String)
            End If
            If (cShpAdd3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(cShpAdd3,String)
            End If
            If (cShpCity Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(cShpCity,String)
            End If
            If (cShpState Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(cShpState,String)
            End If
            If (cShpPinCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(cShpPinCode,String)
            End If
            If (cShpNation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(cShpNation,String)
            End If
            If (cRegAdd1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(cRegAdd1,String)
            End If
            If (cRegadd2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(cRegadd2,String)
            End If
            If (cRegAdd3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(cRegAdd3,String)
            End If
            If (cRegCity Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(cRegCity,String)
            End If
            If (cRegState Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(cRegState,String)
            End If
            If (cRegPinCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(cRegPinCode,String)
            End If
            If (cRegNation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(cRegNation,String)
            End If
            If (cComm Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(cComm,String)
            End If
            If (cRange Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(cRange,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_nPartyCode,Integer)
            If (Original_cPartyName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(47).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_cPartyName,String)
            End If
            If (Original_cPartyAdd1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(49).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_cPartyAdd1,String)
            End If
            If (Original_cPartyAdd2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(51).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_cPartyAdd2,String)
            End If
            If (Original_cPartyAdd3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(53).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_cPartyAdd3,String)
            End If
            If (Original_cPartyCity Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(55).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_cPartyCity,String)
            End If
            If (Original_cPartyState Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(57).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_cPartyState,String)
            End If
            If (Original_cPartyNation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(59).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_cPartyNation,String)
            End If
            If (Original_cPartyPin Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(61).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_cPartyPin,String)
            End If
            If (Original_cPartyCST Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(63).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_cPartyCST,String)
            End If
            If (Original_cPartyGST Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(65).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_cPartyGST,String)
            End If
            If (Original_cPartySTD Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(67).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_cPartySTD,String)
            End If
            If (Original_cPartyTel1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(69).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_cPartyTel1,String)
            End If
            If (Original_cPartyTel2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(71).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_cPartyTel2,String)
            End If
            If (Original_cPartyTelR1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(73).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_cPartyTelR1,String)
            End If
            If (Original_cPartyTelR2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_cPartyTelR2,String)
            End If
            If (Original_cPartyMob1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(77).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_cPartyMob1,String)
            End If
            If (Original_cPartyMob2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_cPartyMob2,String)
            End If
            If (Original_cPartyFax Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_cPartyFax,String)
            End If
            If (Original_cPartyFax2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_cPartyFax2,String)
            End If
            If (Original_nPartyType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_nPartyType.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = System.DBNull.Value
            End If
            If (Original_nPartyGrp1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_nPartyGrp1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = System.DBNull.Value
            End If
            If (Original_nPartyGrp2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_nPartyGrp2.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = System.DBNull.Value
            End If
            If (Original_cPartyWeb Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_cPartyWeb,String)
            End If
            If (Original_cPartyMail Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_cPartyMail,String)
            End If
            If (Original_nPartyCast.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_nPartyCast.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = System.DBNull.Value
            End If
            If (Original_cPartycomment Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_cPartycomment,String)
            End If
            If (Original_nDeact.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_nDeact.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = System.DBNull.Value
            End If
            If (Original_cVendorCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_cVendorCode,String)
            End If
            If (Original_cShpAdd1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_cShpAdd1,String)
            End If
            If (Original_cShpAdd2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_cShpAdd2,String)
            End If
            If (Original_cShpAdd3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_cShpAdd3,String)
            End If
            If (Original_cShpCity Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_cShpCity,String)
            End If
            If (Original_cShpState Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_cShpState,String)
            End If
            If (Original_cShpPinCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_cShpPinCode,String)
            End If
            If (Original_cShpNation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_cShpNation,String)
            End If
            If (Original_cRegAdd1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_cRegAdd1,String)
            End If
            If (Original_cRegadd2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_cRegadd2,String)
            End If
            If (Original_cRegAdd3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_cRegAdd3,String)
            End If
            If (Original_cRegCity Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_cRegCity,String)
            End If
            If (Original_cRegState Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_cRegState,String)
            End If
            If (Original_cRegPinCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_cRegPinCode,String)
            End If
            If (Original_cRegNation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_cRegNation,String)
            End If
            If (Original_cComm Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_cComm,String)
            End If
            If (Original_cRange Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_cRange,String)
            End If
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal cPartyName As String, ByVal cPartyAdd1 As String, ByVal cPartyAdd2 As String, ByVal cPartyAdd3 As String, ByVal cPartyCity As String, ByVal cPartyState As String, ByVal cPartyNation As String, ByVal cPartyPin As String, ByVal cPartyCST As String, ByVal cPartyGST As String, ByVal cPartySTD As String, ByVal cPartyTel1 As String, ByVal cPartyTel2 As String, ByVal cPartyTelR1 As String, ByVal cPartyTelR2 As String, ByVal cPartyMob1 As String, ByVal cPartyMob2 As String, ByVal cPartyFax As String, ByVal cPartyFax2 As String, ByVal nPartyType As System.Nullable(Of Integer), ByVal nPartyGrp1 As System.Nullable(Of Integer), ByVal nPartyGrp2 As System.Nullable(Of Integer), ByVal cPartyWeb As String, ByVal cPartyMail As String, ByVal nPartyCast As System.Nullable(Of Integer), ByVal cPartycomment As String, ByVal nDeact As System.Nullable(Of Integer), ByVal cVendorCode As String, ByVal cShpAdd1 As String, ByVal cShpAdd2 As String, ByVal cShpAdd3 As String, ByVal cShpCity As String, ByVal cShpState As String, ByVal cShpPinCode As String, ByVal cShpNation As String, ByVal cRegAdd1 As String, ByVal cRegadd2 As String, ByVal cRegAdd3 As String, ByVal cRegCity As String, ByVal cRegState As String, ByVal cRegPinCode As String, ByVal cRegNation As String, ByVal cComm As String, ByVal cRange As String, ByVal Original_nPartyCode As Integer, ByVal Original_cPartyName As String, ByVal Original_cPartyAdd1 As String, ByVal Original_cPartyAdd2 As String, ByVal Original_cPartyAdd3 As String, ByVal Original_cPartyCity As String, ByVal Original_cPartyState As String, ByVal Original_cPartyNation As String, ByVal Original_cPartyPin As String, ByVal Original_cPartyCST As String, ByVal Original_cPartyGST As String, ByVal Original_cPartySTD As String, ByVal Original_cPartyTel1 As String, ByVal Original_cPartyTel2 As String, ByVal Original_cPartyTelR1 As String, ByVal Original_cPartyTelR2 As String, ByVal Original_cPartyMob1 As String, ByVal Original_cPartyMob2 As String, ByVal Original_cPartyFax As String, ByVal Original_cPartyFax2 As String, ByVal Original_nPartyType As System.Nullable(Of Integer), ByVal Original_nPartyGrp1 As System.Nullable(Of Integer), ByVal Original_nPartyGrp2 As System.Nullable(Of Integer), ByVal Original_cPartyWeb As String, ByVal Original_cPartyMail As String, ByVal Original_nPartyCast As System.Nullable(Of Integer), ByVal Original_cPartycomment As String, ByVal Original_nDeact As System.Nullable(Of Integer), ByVal Original_cVendorCode As String, ByVal Original_cShpAdd1 As String, ByVal Original_cShpAdd2 As String, ByVal Original_cShpAdd3 As String, ByVal Original_cShpCity As String, ByVal Original_cShpState As String, ByVal Original_cShpPinCode As String, ByVal Original_cShpNation As String, ByVal Original_cRegAdd1 As String, ByVal Original_cRegadd2 As String, ByVal Original_cRegAdd3 As String, ByVal Original_cRegCity As String, ByVal Original_cRegState As String, ByVal Original_cRegPinCode As String, ByVal Original_cRegNation As String, ByVal Original_cComm As String, ByVal Original_cRange As String) As Integer
            Return Me.Update(Original_nPartyCode, cPartyName, cPartyAdd1, cPartyAdd2, cPartyAdd3, cPartyCity, cPartyState, cPartyNation, cPartyPin, cPartyCST, cPartyGST, cPartySTD, cPartyTel1, cPartyTel2, cPartyTelR1, cPartyTelR2, cPartyMob1, cPartyMob2, cPartyFax, cPartyFax2, nPartyType, nPartyGrp1, nPartyGrp2, cPartyWeb, cPartyMail, nPartyCast, cPartycomment, nDeact, cVendorCode, cShpAdd1, cShpAdd2, cShpAdd3, cShpCity, cShpState, cShpPinCode, cShpNation, cRegAdd1, cRegadd2, cRegAdd3, cRegCity, cRegState, cRegPinCode, cRegNation, cComm, cRange, Original_nPartyCode, Original_cPartyName, Original_cPartyAdd1, Original_cPartyAdd2, Original_cPartyAdd3, Original_cPartyCity, Original_cPartyState, Original_cPartyNation, Original_cPartyPin, Original_cPartyCST, Original_cPartyGST, Original_cPartySTD, Original_cPartyTel1, Original_cPartyTel2, Original_cPartyTelR1, Original_cPartyTelR2, Original_cPartyMob1, Original_cPartyMob2, Original_cPartyFax, Original_cPartyFax2, Original_nPartyType, Original_nPartyGrp1, Original_nPartyGrp2, Original_cPartyWeb, Original_cPartyMail, Original_nPartyCast, Original_cPartycomment, Original_nDeact, Original_cVendorCode, Original_cShpAdd1, Original_cShpAdd2, Original_cShpAdd3, Original_cShpCity, Original_cShpState, Original_cShpPinCode, Original_cShpNation, Original_cRegAdd1, Original_cRegadd2, Original_cRegAdd3, Original_cRegCity, Original_cRegState, Original_cRegPinCode, Original_cRegNation, Original_cComm, Original_cRange)
        End Function
    End Class
    
End Namespace
