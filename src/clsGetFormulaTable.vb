Imports System.Data.SqlClient

''' <summary>
''' Splits a tax formula (GenTaxMast.cFormula) into the rows ClsFindNetAfterTax reads: one row a term,
''' cCalc the term's sign and nTaxNo the tax code the term names. Terms are joined by "+":
''' "@n" takes the total of tax n as the base, "?" the basic cost, "$" marks a tax that is
''' added without being counted. Example: "@1+?" gives ("@", 1) and ("?", 0).
''' </summary>
Public Class clsGetFormulaTable
    Public DT_Formula As New DataTable

    Sub New()
        DT_Formula.Columns.Add("cCalc", GetType(String))
        DT_Formula.Columns.Add("nTaxNo", GetType(Integer))
    End Sub

    Public Sub Get_Table(ByVal cFormula As String)
        DT_Formula.Rows.Clear()
        For Each cTerm As String In cFormula.Split("+"c)
            cTerm = cTerm.Trim
            If cTerm.Length > 0 Then
                DT_Formula.Rows.Add(cTerm.Substring(0, 1), CInt(Val(cTerm.Substring(1))))
            End If
        Next
    End Sub

    ''' <summary>The same, for callers inside a transaction; the formula names its taxes by code.</summary>
    Public Sub Get_Table(ByVal conn1 As SqlConnection, ByVal Trn As SqlTransaction, ByVal cFormula As String)
        Get_Table(cFormula)
    End Sub
End Class
