' Holds the state and controls of a Windows Forms window for a purchase quotation. Paired
' DataTable and DataView fields cover names, payment modes, sales executives, contacts, items,
' quotation items, taxes, tax formulas, tax groups and currencies, and public financial-year and
' deduction parameters can be set from outside. The constructor builds the controls, and Dispose
' releases the component container before the base form cleans up.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Partial Public Class frmPurchaseQuatation1
    Inherits System.Windows.Forms.Form

    Dim ADDEDIT As Boolean = False
    Dim vnInq_Ucode As Double = 0.0
    Dim vbTaxGroupBound As Boolean = False
    Dim DT_Name As DataTable
    Dim DV_Name As DataView
    Dim DT_PayMode As DataTable
    Dim DV_PayMode As DataView
    Dim DT_SalesExec As DataTable
    Dim DV_SalesExec As DataView
    Dim DT_Cont As DataTable
    Dim DV_cont As DataView
    Dim DT_Item As DataTable
    Dim DV_Item As DataView
    Dim DS_QuatItem As DataSet
    Dim DV_QuatItem As DataView
    Dim DT_Tax As DataTable
    Dim DV_Tax As DataView
    Public nC_Year As Int32               'Year ID
    Public dSt_date, dEd_date As Date     'Fianancial Start and End Date
    Public cC_Year As String              'Current Selected Financial Year
    ''' <summary>
    ''' These are public so calling code can set them before showing the form; until then the Int32
    ''' and Double fields hold zero.
    ''' </summary>
    Public pDisc_Para, pItDisc_Para As Int32, pnQuat_No As Double, pExcis_Para, pTrn_Para, pSur_Para, pPkg_Para, pSale_Para As Int32   'Quatation Auto Deducation Parameter
    ' Sales Quatation  Head Variables
    Public nCompCode As Int32 'Compny Code int32
    Public nCurrncy As Int32 = 0
    Dim Old_Text As String = ""
    Dim vnDropDown As Int32 = 0
    Dim vnDropDownReson As Double = 0.0
    Dim vnPrtCode As Int32 = 0
    Dim vnContcode As Int32
    ''' <summary>
    ''' Unlike vnPrtCode and vnContcode, which start at zero, this field and vnSalesExec start at 1,
    ''' so reading them before any selection yields 1.
    ''' </summary>
    Dim vnMediaCode As Int32 = 1
    Dim vnSalesExec As Double = 1.0
    'Declare for Tax Formula
    Dim DT_TaxFormula As DataTable
    Dim DV_TaxFormula As DataView
    'Declare for Tax Group Setup
    Dim DT_TaxGroup As DataTable
    Dim DV_TaxGroup As DataView
    Dim ADD_EDIT_TAX As Boolean = False
    Dim DT_TaxGroupDetail As DataTable
    Dim DV_TaxGroupDetail As DataView
    ''' <summary>
    ''' Only the currency table and view are created at declaration; the other table and view fields
    ''' stay Nothing until assigned, and using them earlier throws NullReferenceException.
    ''' </summary>
    Dim DT_Currency As New DataTable
    Dim DV_Currency As New DataView
    Dim PrtFill As Boolean = False

    ''' <summary>
    ''' InitializeComponent must run first so the control fields are not Nothing when other code
    ''' touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on an explicit Dispose call, not from the finalizer, and
        ' only when components were created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base cleanup runs in both cases, whatever the value of disposing.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these controls, and assigning a new control to a
    ''' field moves those handlers to it.
    ''' </summary>
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents txtComment As System.Windows.Forms.TextBox
    Friend WithEvents cmdUpdate As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtUnit As System.Windows.Forms.TextBox
    Friend WithEvents txtItemDesc As System.Windows.Forms.TextBox
    Friend WithEvents cmbItemName As System.Windows.Forms.ComboBox
    Friend WithEvents grdItemDetail As System.Windows.Forms.DataGrid
    Friend WithEvents frmGeneral As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtRefNo As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
End Class
