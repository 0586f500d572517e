''' <summary>
''' 050 Anexa (works-estimate annex) through RunReport's entry, on tests/data/050: materials of
''' group 1 (Teava, Cot) and group 2 (Vopsea, whose VAT is figured on the unrounded line value),
''' and the invoice's recap row in wDE.
''' </summary>
Public Class Report050Tests
    <Fact>
    Public Sub ListsMaterialsPerGroupAndTheInvoiceRecap()
        Dim lines As String() = ReportRunner.Lines("050", "Anexa", "deviz.xml", "varExpSoftSubsol=(c) Soft")
        Assert.Equal({
            "Data1 | 1. | Cot | buc | 4.00 | 2.25 | 9.00 | 0.81",
            "Data1 | 2. | Teava | m | 10.00 | 5.50 | 55.00 | 10.45",
            "GroupFooterBand1 | Total Materiale fara TVA | 101.04",
            "Data1 | 1. | Vopsea | kg | 3.00 | 12.35 | 37.04 | 7.04",
            "GroupFooterBand1 | Total Materiale fara TVA | 101.04"},
            lines.Where(Function(l) l.StartsWith("Data1") OrElse l.StartsWith("GroupFooterBand1")).ToArray())
        Dim title As String = lines.Single(Function(l) l.StartsWith("ReportTitle1"))
        Assert.Contains("| 10.00% | 5.00% | 2.25% | 45.00% | 345 | 419.94 | 301.04 | 4.50 | 305.54 | 30.55 | 16.80 | 352.89 | 67.05 | din | 101.04 | 200.00 | 15/03/2024 |", title)
        Assert.EndsWith("| Beta SRL | RO22 | Str. Lunga 2 | Banca X | RO49AAAA1B31007593840000 | Cluj | CJ", title)
        Assert.Contains("PageFooter1 | pagina 1 din 1 | (c) Soft", lines)
    End Sub
End Class
