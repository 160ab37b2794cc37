' Windows Form class that holds controls managed by the designer and settings that outside code
' can assign. It has a flow layout panel, a set of grid text-box columns, and public order,
' company, date-range and invoice-number fields. It also has private flags chosen by code, display
' and discount mode. The constructor builds the controls, and Dispose releases the component
' container before the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmInvoiceNewEntry
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public WithEvents PnlItemGroup As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nACSGST As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nACCGST As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nACCess As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Public fields can be assigned from outside the form. The pdST_DT and pdED_DT dates and
    ''' pnCompCode have no initializer, so they start at Date's default value and 0.
    ''' </summary>
    Public pnOrderNo As Double = 0
    Public pnCompCode As Integer
    Public pdST_DT As Date
    Public pdED_DT As Date
    Public pnPreviousInvNo As Double = 0
    Public pnLastInvNo As Double = 0
    Public pbFromTable As Boolean = False
    Public pbTableSucess As Boolean = False

    'vnCodeName =1,"Name"
    'vnCodeName = 2 , Name/Code & Name
    'vnCodeName = 3 , Name/Code & Name
    'vnCodeName = 4 , Name/Code & Name

    'vnItemwise = 1 Item wise
    'vnItemwise = 0 Group wise

    'vnTouch = 1 Group Touch
    'vnTouch = 0 More Button

    Dim vnCodeName As Integer = 0
    ''' <summary>
    ''' With no initializer this starts at 0, which the comments above map to group wise.
    ''' </summary>
    Dim vnItemwise As Integer
    Dim vnTouch As Integer = 0
    Public pnTableCode As Integer = 0
    ''' <summary>
    ''' This is the only public field here that starts at 1 rather than 0 or False.
    ''' </summary>
    Public pnCASHCREDit As Integer = 1

    Dim nDiscType As Integer = 0

    Dim vcAC As String = ""
    Dim vnDisc1 As Integer = 0
    Dim pnItCode As Double = 0
    Dim pcItName As String = ""
    Dim pbValid As Boolean = False
    Dim vbPrintKOT As Boolean = True

    ''' <summary>
    ''' The WithEvents control fields stay Nothing until InitializeComponent runs, so it must come
    ''' first.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False, the owned components are left alone and only the base form
            ' is disposed.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally makes sure the base Dispose still runs if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
