''' <summary>
''' 011 Report (goods-received note) through RunReport's entry, on tests/data/011: document 105
''' has two lines (POZ 2 listed before POZ 1) at VAT rates 24 and 9, document 106 one line at 24.
''' </summary>
Public Class Report011Tests
    ''' <summary>
    ''' Shared helper that fixes report 011, its template "Report" and the data file nir.xml, so
    ''' each test passes only its field assignments, which go straight through to
    ''' ReportRunner.Lines.
    ''' </summary>
    Private Shared Function Lines(ParamArray ByVal fields As String()) As String()
        Return ReportRunner.Lines("011", "Report", "nir.xml", fields)
    End Function

    <Fact>
    Public Sub ListsEachDocumentWithItsTotalsAndTheVatBreakdown()
        ' vAfCote=True turns on the VAT breakdown bands; var_cf supplies the fiscal code.
        Dim all As String() = Lines("var_cf=RO123", "vAfCote=True")
        ' Within document 105 the rows follow POZ, so Var prints before Ciment even though the
        ' data lists them the other way round; numbering restarts at 1 for document 106.
        Assert.Equal({
            "Data1 | 1. | Var | kg | 10.000 | 1.5000 | 15.00 | 1.35 | 2.50 | 371",
            "Data1 | 2. | Ciment | sac | 4.000 | 20.0000 | 80.00 | 19.20 | 20.00 | 371",
            "Data1 | 1. | Transport | buc | 0.000 | 10.0000 | 30.00 | 7.20 | 0.00 | 624"},
            all.Where(Function(l) l.StartsWith("Data1")).ToArray())
        ' Document totals are the sums of the line columns: for 105, 15.00+80.00=95.00 net and
        ' 1.35+19.20=20.55 VAT, giving 115.55 with VAT; for 106, 30.00+7.20=37.20.
        Assert.Equal({
            "GroupFooter1 | Comisia de receptie | TOTAL DOCUMENT : | Nume si prenume | (Total cu tva | Semnatura | 115.55 | Data | ) | Intocmit | Ion Pop | Primit in gestiune | 95.00 | 20.55 | 22.50 | Semnatura",
            "GroupFooter1 | Comisia de receptie | TOTAL DOCUMENT : | Nume si prenume | (Total cu tva | Semnatura | 37.20 | Data | ) | Intocmit | Ana Ene | Primit in gestiune | 30.00 | 7.20 | 0.00 | Semnatura"},
            all.Where(Function(l) l.StartsWith("GroupFooter1")).ToArray())
        ' There is one band per rate within each document: 105's 9% band comes before its 24%
        ' band, and 106's 24% band stays apart from 105's.
        Assert.Equal({
            "GroupFooterBand1 | 9% | 16.35 | 15.00 | 1.35 | 2.50",
            "GroupFooterBand1 | 24% | 99.20 | 80.00 | 19.20 | 20.00",
            "GroupFooterBand1 | 24% | 37.20 | 30.00 | 7.20 | 0.00"},
            all.Where(Function(l) l.StartsWith("GroupFooterBand1")).ToArray())
        Assert.Contains("Page1 | 147.50 | 32.78 | (c) Northwind Labs S.R.L. | 180.28", all)
        ' The header of document 105 carries the supplier as code / name, the document number and
        ' its date as dd/MM/yyyy.
        Assert.Contains(all, Function(l) l.StartsWith("GroupHeader1 |") AndAlso l.Contains("| 12 / Alfa SRL |") AndAlso l.Contains("| 105 |") AndAlso l.Contains("| 05/03/2014 |"))
        Assert.Contains("PageFooter1 | pagina 1/1 | (c)Northwind Labs  www.northwindlabs.example", all)
    End Sub

    <Fact>
    Public Sub LeavesTheVatBreakdownOutUnlessAsked()
        Dim all As String() = Lines("var_cf=RO123")
        ' Without vAfCote none of the four VAT breakdown band kinds prints, yet both document
        ' footers still do.
        Assert.DoesNotContain(all, Function(l) l.StartsWith("GroupHeaderBand1") OrElse l.StartsWith("DataBand1") OrElse l.StartsWith("GroupFooterBand1") OrElse l.StartsWith("FooterBand1"))
        Assert.Equal(2, all.Count(Function(l) l.StartsWith("GroupFooter1 |")))
    End Sub

    <Fact>
    Public Sub KeepsApartTheVatGroupsOfDocumentsWhoseNumberPlusRateIsTheSame()
        ' cote.xml: document 105 at 24% and document 110 at 19%, both 129 when added up.
        Dim all As String() = ReportRunner.Lines("011", "Report", "cote.xml", "vAfCote=True")
        ' 105+24 and 110+19 both make 129, so a group key built by adding number and rate would
        ' merge these two bands; two bands must print.
        Assert.Equal({
            "GroupFooterBand1 | 24% | 99.20 | 80.00 | 19.20 | 0.00",
            "GroupFooterBand1 | 19% | 11.90 | 10.00 | 1.90 | 0.00"},
            all.Where(Function(l) l.StartsWith("GroupFooterBand1")).ToArray())
    End Sub
End Class
