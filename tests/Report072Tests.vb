''' <summary>
''' 072 Lista_stoc (sales by day and document, takings per payment type) through RunReport's entry,
''' on tests/data/072: three receipts over two days, given out of order; on receipt 10 the coffee was
''' deleted (CSTORN 1, quantity 0); receipt 12 has no receipt number or CIF.
''' </summary>
Public Class Report072Tests
    <Fact>
    Public Sub ListsSalesByDayAndDocumentWithDeletionsTotalsAndTakings()
        Dim lines As String() = ReportRunner.Lines("072", "Lista_stoc", "vanzari.xml", "vTit=Lista vanzari", "var_densoc=SC Test SRL", "var_cf=RO123", "vnCifB=1")
        Assert.Equal({
            "ReportTitle1 | SC Test SRL | CIF: RO123 | Lista vanzari",
            "PageHeader1 | Nr.crt | Denumire articol | Cod | U.M. | Cantitate | Pret unitar | Valoare | Mod plata | stergeri | Valoare | (c) Fabrikam Systems S.R.L.",
            "GroupHeader2 | Data : | 04/03/2024",
            "GroupHeader3 | Document : | 10 BF | Nr.bon : | 501 | CIF : RO777 | NUMERAR",
            "Data1 | 1. | Paine | P1 | buc | 2.000 | 2.50 | 5.00",
            "Data1 | 2. | Cafea | C1 | buc | 10.00 | 0.00 | 1.000 | 10.00",
            "GroupFooter1 | Total document : | 10 | 5.00 | 10.00",
            "GroupHeader3 | Document : | 11 BF | Nr.bon : | 502 | CARD",
            "Data1 | 1. | Zahar | Z1 | kg | 1.000 | 4.20 | 4.20",
            "GroupFooter1 | Total document : | 11 | 4.20 | 0.00",
            "GroupFooter2 | Total data : | 04/03/2024 | 9.20 | 10.00",
            "GroupHeader2 | Data : | 05/03/2024",
            "GroupHeader3 | Document : | 12 BF | CARD",
            "Data1 | 1. | Lapte | L1 | l | 3.000 | 1.13 | 3.38",
            "GroupFooter1 | Total document : | 12 | 3.38 | 0.00",
            "GroupFooter2 | Total data : | 05/03/2024 | 3.38 | 0.00",
            "FooterBand1 | Bonuri cu CIF: 1 | Total general | 12.58 | 10.00",
            "DataBand1 | NUMERAR | 5.00",
            "DataBand1 | CARD | 7.58",
            "FooterBand2 | Total incasari | 12.58",
            "PageFooter1 | pagina 1/1 | (c) Fabrikam Systems S.R.L.   www.fabrikam.example"}, lines.Skip(1).ToArray())
    End Sub
End Class
