''' <summary>
''' 054 Lista_factura (invoice) through RunReport's entry, on tests/data/054: invoice 1001 in
''' Romanian with one rate for the whole invoice, a line priced by PRET_EA × CANTITATE (VALPOZ 0)
''' and a transport line (ID_PROD 1); invoice 1002 in English with per-line rates, a line shown by
''' name only (INVIZF 2), a receipt (CUCH 1) and a rate to RON (CURSE 5).
''' </summary>
Public Class Report054Tests
    Private Shared Function Lines(ParamArray vars As String()) As String()
        Return ReportRunner.Lines("054", "Lista_factura", "factura.xml", {"var_an=2024", "wden_fc=FACTURA"}.Concat(vars).ToArray())
    End Function

    <Fact>
    Public Sub PrintsEachInvoiceOnItsPageWithItsLinesLanguageAndTotals()
        Dim all As String() = Lines()
        Assert.Equal({
            "-- page 1 --",
            "Data1 | 1. | Ciment | kg | 100.000 | 9.9300 | 993.00 | 188.67",
            "Data1 | 2. | Vopsea | l | 3.000 | 2.3450 | 7.04 | 1.34",
            "Data1 | 3. | Transport | buc | 0.000 | 0.0000 | 0.00 | 0.00",
            "-- page 2 --",
            "Data1 | 1. | Service | h | 3.000 | 100.0000 | 300.00 | 9% | 27.00",
            "Data1 | Note"}, all.Where(Function(l) l.StartsWith("--") OrElse l.StartsWith("Data1")).ToArray())
        Dim headers As String() = all.Where(Function(l) l.StartsWith("GroupHeader1")).ToArray()
        Dim footers As String() = all.Where(Function(l) l.StartsWith("GroupFooter1")).ToArray()
        Assert.Contains("| Cont in lei RO49AAAA |", headers(0))
        Assert.Contains("| FACTURA | DATA: |", headers(0))
        Assert.Contains("| Data scadenta:  31/03/2024 |", headers(0))
        Assert.Contains("| IBAN RON RO49AAAA | Bank: | IBAN EUR RO50BBBB |", headers(1))
        Assert.Contains("| INVOICE | Date: |", headers(1))
        Assert.DoesNotContain("due date", headers(1))
        Assert.EndsWith("| 1 000.00 | de plata | Total | 1 190.00 | 190.01", footers(0))
        Assert.DoesNotContain("CHITANTA", footers(0))
        Assert.Contains("| CHITANTA |", footers(1))
        Assert.Contains("| 5.0000 | 27.00 | 65.40 | RON) | )", footers(1))
        Assert.Equal(2, all.Count(Function(l) l.StartsWith("PageHeader1") AndAlso l.EndsWith("| pag.1/1")))
    End Sub

    <Fact>
    Public Sub ANewPageAfterEachInvoiceLeavesNoEmptyLastPage()
        Dim all As String() = Lines("var_NewPageGrp=1")
        Assert.Equal(2, all.Count(Function(l) l.StartsWith("-- page")))
        Assert.Equal(2, all.Count(Function(l) l.StartsWith("PageHeader1") AndAlso l.EndsWith("| pag.1/1")))
    End Sub

    <Fact>
    Public Sub AProformaHasNoDueDateAndIsTitledProformaInEnglish()
        Dim headers As String() = Lines("wtip_fc=1").Where(Function(l) l.StartsWith("GroupHeader1")).ToArray()
        Assert.DoesNotContain("Data scadenta", headers(0))
        Assert.Contains("| PROFORMA INVOICE | Date: |", headers(1))
    End Sub
End Class
