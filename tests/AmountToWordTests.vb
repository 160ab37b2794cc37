Public Class AmountToWordTests
    ' The purchase order print spells its net total through clsAmounttoWord (frm_SalesQuatation_Single).
    <Fact>
    Public Sub SpellsRupeesAndPaise()
        Dim words = New clsAmounttoWord().ConvertWord(1250.5, "Rupees", "Paise")
        Assert.Contains("Thousand", words)
        Assert.Contains("Two Hundred", words)
        Assert.Contains("Fifty", words)
        Assert.Contains("Paise", words)
    End Sub
End Class
