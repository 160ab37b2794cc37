' Declares a Windows Forms class that holds SQL Server commands and data adapters, total and order
' text boxes, grid columns for item lines and tax lines, and the state fields its other members
' share. The constructor builds the designer-created controls. Dispose releases the component
' container before the base form cleans up.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPurchase
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers attach to these members through Handles clauses, and Friend access
    ''' makes them reachable from anywhere in the same assembly.
    ''' </summary>
    Friend WithEvents SqlCommand7 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand8 As System.Data.SqlClient.SqlCommand
    Friend WithEvents adpCommon As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDataAdapter1 As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlDeleteCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents txtNet As System.Windows.Forms.TextBox
    Friend WithEvents txtTaxTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtDisc As System.Windows.Forms.TextBox
    Friend WithEvents txtGross As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtFreeTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalQty As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    ''' <summary>
    ''' The two combo-box columns show drop-down cells; the other grid columns show plain text
    ''' cells.
    ''' </summary>
    Friend WithEvents cItDesc As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents nLocation As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents NRateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NQtyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nFreeQty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtOrderNo As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents cTaxName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NTaxPerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NTaxAmtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nTaxTotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents cmdDelete As System.Windows.Forms.Button

    ''' <summary>
    ''' These fields are Public, so other code can set them directly. pnCompCode starts at 0, and
    ''' the two dates hold Date.MinValue until they are assigned.
    ''' </summary>
    Public pnCompCode As Integer = 0
    Public vdST_DT As Date
    Public vdED_DT As Date
    ''' <summary>
    ''' Both numbers are Double rather than Integer, and both start at 0.
    ''' </summary>
    Dim vnPurNo As Double = 0
    Dim pnOrder_No As Double = 0
    ''' <summary>
    ''' Nothing until assigned, so any code that uses it must first check that a transaction has
    ''' been started.
    ''' </summary>
    Dim Trn As SqlTransaction
    Dim ADD_EDIT As Boolean = False

    ''' <summary>
    ''' InitializeComponent must run before anything reads the WithEvents members, because until
    ''' then they are Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base Dispose still runs even if disposing the container throws.
        Try
            ' Managed components are released only on explicit disposal; components stays Nothing
            ' if the designer added none.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
