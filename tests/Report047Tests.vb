''' <summary>
''' 047 Lista_bon_transfer (stock transfer note) through RunReport's entry, on tests/data/047:
''' document 12 (two items, given out of POZ order) from Depozit to Magazin, document 13 (one item)
''' from Magazin to Santier.
''' </summary>
Public Class Report047Tests
    ''' <summary>
    ''' Passes the report variables straight through, so each test picks its own set.
    ''' </summary>
    Private Shared Function Lines(ParamArray fields As String()) As String()
        Return ReportRunner.Lines("047", "Lista_bon_transfer", "bon.xml", fields)
    End Function

    <Fact>
    Public Sub ListsEachDocumentsItemsWithTotalsWithAndWithoutVat()
        Dim all As String() = Lines("var_densoc=SC Test SRL")
        ' Footers total each document: without VAT 200.00 + 6.02 = 206.02, with VAT 10 × 24.20 + 3
        ' × 2.50 = 249.50. Document 13 gives 100 × 0.20 = 20.00. Row numbering restarts at 1. for
        ' each document.
        Assert.Equal({
            "Data1 | 1. | P1 | Ciment | 10.000 | sac | 20.00 | 24.20 | 200.00 | 371.00",
            "Data1 | 2. | P2 | Vopsea alba | 3.000 | kg | 2.01 | 2.50 | 6.02 | 371.00",
            "GroupFooter1 | DATA SI SEMNATURA | VIZA CTC  (propus miscarea) | TOTAL VALOARE cu TVA: | PREDATOR | 249.50 | fara TVA: | 206.02 | PRIMITOR",
            "Data1 | 1. | P4 | Surub M6 | 100.000 | buc | 0.15 | 0.20 | 15.00 | 302.00",
            "GroupFooter1 | DATA SI SEMNATURA | VIZA CTC  (propus miscarea) | TOTAL VALOARE cu TVA: | PREDATOR | 20.00 | fara TVA: | 15.00 | PRIMITOR"},
            all.Where(Function(l) l.StartsWith("Data1") OrElse l.StartsWith("GroupFooter1")).ToArray())
        Dim headers As String() = all.Where(Function(l) l.StartsWith("GroupHeader1")).ToArray()
        Assert.Equal(2, headers.Length)
        Assert.Contains("| 12 | GESTIUNE: |", headers(0))
        Assert.Contains("| 05/03/2014 |", headers(0))
        Assert.Contains("| 2 - Magazin |", headers(0))
        Assert.Contains("| 3 - Santier |", headers(1))
        ' Without var_NewPageGrp both documents share one page, so exactly one page mark appears.
        Assert.Single(all, Function(l) l.StartsWith("-- page"))
    End Sub

    <Fact>
    Public Sub NewPageGrpStartsEachDocumentOnItsOwnPage()
        Dim all As String() = Lines("var_NewPageGrp=1")
        ' "-- page 1 --" and "GroupHeader1" are both 12 characters long, so Substring(0, 12) cuts
        ' each kept line down to its page mark or band name. A shorter matching line would throw.
        Dim marks As String() = all.Where(Function(l) l.StartsWith("-- page") OrElse l.StartsWith("GroupHeader1")).Select(Function(l) l.Substring(0, 12)).ToArray()
        ' Each document gets a fresh page before its header, the first one included.
        Assert.Equal({"-- page 1 --", "GroupHeader1", "-- page 2 --", "GroupHeader1"}, marks)
    End Sub
End Class
