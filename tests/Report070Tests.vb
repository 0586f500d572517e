''' <summary>
''' 070 Lista_facturi (invoice printout) through RunReport's entry, on tests/data/070: credit note
''' FX-17 (type 381) in EUR with no due date, two lines and two VAT rates.
''' </summary>
Public Class Report070Tests
    <Fact>
    Public Sub PrintsTheInvoiceWithItsLinesTotalsPaymentAccountsAndVatBreakdown()
        Dim lines As String() = ReportRunner.Lines("070", "Lista_facturi", "factura.xml", "wSftExp=Gestiune v1", "pCont1=RO49BANK1", "pCont2=RO50BANK2", "pcodPl1=42", "pcodPl2=30")
        Dim header As String() = lines(1).Split({" | "}, StringSplitOptions.None)
        Assert.Equal({"GroupHeaderBand1", "Nota creditare", "Numar:"}, header.Take(3).ToArray())
        Assert.Contains("FX-17", header)
        Assert.Contains("Moneda: EUR", header)
        Assert.Contains("Codul tipului: 381", header)
        Assert.DoesNotContain(header, Function(t) t.StartsWith("Data scadenta"))
        Assert.Equal({
            "DataBand1 | 1. | Ciment | sac | 10.000 | 20.00 | S 19% | 200.00",
            "DataBand1 | 2. | Carte | buc | 2.500 | 32.00 | S 5% | 80.00",
            "GroupFooterBand1 | Cod instrument plata, cont bancar: | 42 | 30 | RO49BANK1 | RO50BANK2 | Plata in 30 zile | TOTAL: | 280.00 | 42.00 | 322.00 | 322.00 | EUR",
            "HeaderBand1 | Detalierea tva:",
            "DataBand2 | S | 19% | cota standard | 38.00",
            "DataBand2 | S | 5% | cota redusa | 4.00",
            "PageFooterBand1 | pagina 1 din 1 | Gestiune v1"}, lines.Skip(2).ToArray())
    End Sub

    <Fact>
    Public Sub WithoutAFirstAccountThePaymentLabelIsLeftOut()
        Dim lines As String() = ReportRunner.Lines("070", "Lista_facturi", "factura.xml", "pCont2=RO50BANK2")
        Assert.Equal("GroupFooterBand1 | RO50BANK2 | Plata in 30 zile | TOTAL: | 280.00 | 42.00 | 322.00 | 322.00 | EUR", lines.Single(Function(l) l.StartsWith("GroupFooterBand1")))
    End Sub
End Class
