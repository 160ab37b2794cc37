Option Strict Off
Option Explicit On

Partial Public Class DSSODetail
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Gen_AGInvItemRowChangeEventHandler(ByVal sender As Object, ByVal e As Gen_AGInvItemRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Gen_AGOrderItemRowChangeEventHandler(ByVal sender As Object, ByVal e As Gen_AGOrderItemRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Gen_AGOrderMastRowChangeEventHandler(ByVal sender As Object, ByVal e As Gen_AGOrderMastRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GenAGItemPrimaryRowChangeEventHandler(ByVal sender As Object, ByVal e As GenAGItemPrimaryRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GenAGMainLogRowChangeEventHandler(ByVal sender As Object, ByVal e As GenAGMainLogRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GenAGPasswordRowChangeEventHandler(ByVal sender As Object, ByVal e As GenAGPasswordRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GenAGTableRowChangeEventHandler(ByVal sender As Object, ByVal e As GenAGTableRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GenAGPelmeriaRowChangeEventHandler(ByVal sender As Object, ByVal e As GenAGPelmeriaRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GenAGTable1RowChangeEventHandler(ByVal sender As Object, ByVal e As GenAGTable1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GenAGItemMasterRowChangeEventHandler(ByVal sender As Object, ByVal e As GenAGItemMasterRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GenAGDiscRowChangeEventHandler(ByVal sender As Object, ByVal e As GenAGDiscRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Gen_TortaLioTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As Gen_TortaLioTypeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Gen_AGInvMastRowChangeEventHandler(ByVal sender As Object, ByVal e As Gen_AGInvMastRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub RPT_UserLogRowChangeEventHandler(ByVal sender As Object, ByVal e As RPT_UserLogRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GenAGItemPrimary1RowChangeEventHandler(ByVal sender As Object, ByVal e As GenAGItemPrimary1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GenHSNRowChangeEventHandler(ByVal sender As Object, ByVal e As GenHSNRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Gen_AGInvDenomationRowChangeEventHandler(ByVal sender As Object, ByVal e As Gen_AGInvDenomationRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GenDenomationRowChangeEventHandler(ByVal sender As Object, ByVal e As GenDenomationRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GenDenomation_InRowChangeEventHandler(ByVal sender As Object, ByVal e As GenDenomation_InRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GenDenomation_OutRowChangeEventHandler(ByVal sender As Object, ByVal e As GenDenomation_OutRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Rpt_PrintBillRowChangeEventHandler(ByVal sender As Object, ByVal e As Rpt_PrintBillRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Rpt_PrintSORowChangeEventHandler(ByVal sender As Object, ByVal e As Rpt_PrintSORowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GenAGItemMaster1RowChangeEventHandler(ByVal sender As Object, ByVal e As GenAGItemMaster1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Gen_HappyRowChangeEventHandler(ByVal sender As Object, ByVal e As Gen_HappyRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Rpt_PrintBill_GrpRowChangeEventHandler(ByVal sender As Object, ByVal e As Rpt_PrintBill_GrpRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GenSalesStoreRowChangeEventHandler(ByVal sender As Object, ByVal e As GenSalesStoreRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GenSalesStore1RowChangeEventHandler(ByVal sender As Object, ByVal e As GenSalesStore1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Gen_MonthSaleRowChangeEventHandler(ByVal sender As Object, ByVal e As Gen_MonthSaleRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub RptTaxAmtRowChangeEventHandler(ByVal sender As Object, ByVal e As RptTaxAmtRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GenHSN1RowChangeEventHandler(ByVal sender As Object, ByVal e As GenHSN1RowChangeEvent)
    
End Class
