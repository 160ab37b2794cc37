' Declares the controls, data-access objects and working state of a Windows Forms entry screen,
' and handles its construction and teardown. The constructor runs InitializeComponent first, which
' creates the controls held in the WithEvents fields. Dispose releases the components container
' and then defers to the base form. The DataSet, DataTable and DataView fields start as Nothing
' until assigned.
Imports System.Data.SqlClient

Partial Public Class frmProduction_new
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents grdMaterialItem As System.Windows.Forms.DataGrid
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtIndent As System.Windows.Forms.TextBox
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtOrderNo As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents grdItemDetail As System.Windows.Forms.DataGrid
    Friend WithEvents cmdUPD As System.Windows.Forms.Button
    Friend WithEvents txtQty As System.Windows.Forms.TextBox
    Friend WithEvents txtUnit As System.Windows.Forms.TextBox
    Friend WithEvents txtDesc As System.Windows.Forms.TextBox
    Friend WithEvents cmbItemCode As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lstFactory As System.Windows.Forms.ListBox
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents cmbFactory As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    ''' <summary>
    ''' WithEvents lets methods bind to this adapter's events and those of its four command objects
    ''' through Handles clauses.
    ''' </summary>
    Friend WithEvents adpMatInfo As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlConn As System.Data.SqlClient.SqlConnection
    Friend WithEvents cmdAddExtraMaterial As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label

    Public Old_Text As String

    Dim DSItemDetail As DataSet
    Dim DSMItemDetail As DataSet
    Dim DT_Factory As DataTable
    Dim DV_Factory As DataView
    Dim DT_Item As DataTable
    Dim DV_Item As DataView
    Dim DS_Qty As DataSet
    Dim DT_MItem As DataTable
    Dim DV_MItem As DataView
    Dim DT_MStock As DataTable
    Dim DT_Qty As DataTable

    Dim Cnt As Integer = 0
    Dim nCheck As Integer = 0
    Public nCompCode As Int32 = 1
    ''' <summary>
    ''' One As clause covers both names, so dST_Date and dED_Date are each a Date, holding
    ''' Date.MinValue until set.
    ''' </summary>
    Public dST_Date, dED_Date As Date
    Public vnProOrno As Double
    Public DS_Stock_Qty As DataSet
    Private ADDEDIT As Boolean = False
    ''' <summary>
    ''' Both names are DataTable fields and start as Nothing.
    ''' </summary>
    Private DT_Qty1, DT_QtyOld As DataTable
    Private DS_Godown As DataSet
    Dim vnUnsufficient As Integer = 0
    Dim P_Fact_Code As Integer = 0
    ''' <summary>
    ''' Unlike the other tables, this one is created by a field initializer. It therefore exists,
    ''' empty and with no columns, before the constructor body calls InitializeComponent.
    ''' </summary>
    Private DT_AdditionalMaterial As New DataTable
    Public pbDirect As Boolean = False
    Public pnPacking As Integer = 0
    Dim cnt_Ind As Integer = 0
    Dim pnVendorStock As Double = 0.0
    Dim pnJobType As Integer = 0
    ''' <summary>
    ''' These have no initializer, but as Integer fields they still start at 0, the same as the
    ''' explicitly zeroed counters above.
    ''' </summary>
    Dim pnSONo As Integer
    Dim pnPartyCode As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components can be Nothing, and AndAlso skips the call in that case. When disposing is
        ' False, the finalizer path, no managed object is touched here.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on every path and disposes the form's child controls.
        MyBase.Dispose(disposing)
    End Sub
End Class
