''' <summary>
''' 030 Jurnal_vanzari (sales VAT journal) through RunReport's entry, on tests/data/030: two
''' invoices and one collection in wtbl, invoice 103 with ACTIV = 0; VAT-rate rows in wtrec, the
''' row Anulat with ACTIV = 0.
''' </summary>
Public Class Report030Tests
    ''' <summary>
    ''' Passes its fields on unchanged, so each test sets every report parameter itself.
    ''' </summary>
    Private Shared Function Lines(ParamArray fields As String()) As String()
        Return ReportRunner.Lines("030", "Jurnal_vanzari", "jurnal.xml", fields)
    End Function

    <Fact>
    Public Sub JournalsActiveRowsWithTotalsAndTotalsPerVatRate()
        Dim all As String() = Lines("var_PER=03.2024")
        ' Takes the journal rows and the per-rate summary, stopping before the report summary.
        Dim body As String() = all.SkipWhile(Function(l) Not l.StartsWith("GroupHeaderBand1")).TakeWhile(Function(l) Not l.StartsWith("ReportSummary")).ToArray()
        ' Invoice 103 and the Anulat rate row (ACTIV = 0) are absent. The footer's 347.00 is
        ' 109.00 + 238.00, the invoices' gross amounts, with bases of 300.00 and VAT of 47.00; the
        ' collection's 119.00, 100.00 and 19.00 go into their own columns. Under the 19% rate,
        ' Livrari 200.00 and Avansuri 50.00 combine into 250.00 and 47.50. The taxable totals are
        ' 100.00 + 250.00 = 350.00 and 9.00 + 47.50 = 56.50.
        Assert.Equal({
            "GroupHeaderBand1",
            "Data1 | 100.00 | 9.00 | Alfa SRL | 1. | 101 | RO111 | 03/05/2024 | 109.00 | F | 9 | 100.00 | 9.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00",
            "Data1 | 200.00 | 38.00 | Beta SRL | 2. | 102 | RO222 | 03/12/2024 | 238.00 | F | 19 | 200.00 | 38.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00",
            "Data1 | 0.00 | 0.00 | 3. | OP 7 | 03/20/2024 | 119.00 | 19% | 100.00 | 19.00",
            "GroupFooterBand1 | 200.00 | 38.00 | 0.00 | 0.00 | 347.00 | 300.00 | 47.00 | 0.00 | 0.00 | 119.00 | 19.00 | 100.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00",
            "GroupHeaderBand2",
            "GroupHeaderBand3",
            "DataBand1 | Livrari 9% | Baza : | 100.00 | Tva : | 9.00",
            "GroupHeaderBand3",
            "DataBand1 | Livrari 19% | Baza : | 200.00 | Tva : | 38.00",
            "DataBand1 | Avansuri 19% | Baza : | 50.00 | Tva : | 9.50",
            "GroupFooterBand3 | TOTAL taxabile 19%: | 250.00 | 47.50",
            "GroupFooterBand2 | TOTAL taxabile: | 350.00 | 56.50",
            "GroupHeaderBand2",
            "GroupHeaderBand3",
            "DataBand1 | Scutite | 70.00",
            "GroupFooterBand2 | TOTAL scutite: | 70.00 | 0.00"}, body)
        Assert.Contains("PageFooter1 | pagina 1/1 | (c) Contoso Ltd www.contoso.example", all)
    End Sub

    <Fact>
    Public Sub PurchasePartSwitchesTheColumnHeadings()
        ' Single also requires exactly one page header line.
        Dim header As String = Lines("WPART=POGAS").Single(Function(l) l.StartsWith("PageHeader1"))
        Assert.Contains("| Baza |", header)
        Assert.Contains("| Achizitii intra-comunitare furnizori |", header)
        Assert.Contains("| Tva |", header)
        ' The purchase headings replace the sales heading text.
        Assert.DoesNotContain("Prestari intraco-munitare", header)
    End Sub
End Class
