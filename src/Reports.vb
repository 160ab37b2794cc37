' The program's typed Crystal reports. Their layouts (.rpt) are not in the source; each class names
' its report (and subreports) for the Crystal Reports stand-in (stubs/CrystalDecisions), which
' prints it as plain text.
Imports CrystalDecisions.CrystalReports.Engine

Public Class RptPrintKOT_Grp
    Inherits ReportClass
    Public Sub New()
        MyBase.New("RptPrintKOT_Grp.rpt")
    End Sub
End Class

Public Class RptPrintKOT_Grp_Bill
    Inherits ReportClass
    Public Sub New()
        MyBase.New("RptPrintKOT_Grp_Bill.rpt", "rptTaxCollected")
    End Sub
End Class

Public Class RptPrintBill_Guj
    Inherits ReportClass
    Public Sub New()
        MyBase.New("RptPrintBill_Guj.rpt")
    End Sub
End Class

Public Class rptPOPrint_A5
    Inherits ReportClass
    Public Sub New()
        MyBase.New("rptPOPrint_A5.rpt")
    End Sub
End Class

Public Class rpt_Transfer
    Inherits ReportClass
    Public Sub New()
        MyBase.New("rpt_Transfer.rpt")
    End Sub
End Class

Public Class rptDayClose_Stk
    Inherits ReportClass
    Public Sub New()
        MyBase.New("rptDayClose_Stk.rpt")
    End Sub
End Class

Public Class rptSalesWithStock
    Inherits ReportClass
    Public Sub New()
        MyBase.New("rptSalesWithStock.rpt")
    End Sub
End Class

Public Class rptLabal
    Inherits ReportClass
    Public Sub New()
        MyBase.New("rptLabal.rpt")
    End Sub
End Class

Public Class rptPurchase_Guj
    Inherits ReportClass
    Public Sub New()
        MyBase.New("rptPurchase_Guj.rpt")
    End Sub
End Class

Public Class rptPurchase_ItemWise_Guj
    Inherits ReportClass
    Public Sub New()
        MyBase.New("rptPurchase_ItemWise_Guj.rpt")
    End Sub
End Class
