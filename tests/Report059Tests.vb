''' <summary>
''' 059 Lista_stoc (stock balance) through RunReport's entry, on tests/data/059: warehouse 1 holds
''' accounts 301 and 371, warehouse 2 account 371; Diluant has ALES = 0; Ciment ends below zero;
''' wtrec/wtrec1 hold the document-type summary per warehouse and overall.
''' </summary>
Public Class Report059Tests
    ''' <summary>
    ''' var_per is always passed first; tests add the summary switch or the title variables after
    ''' it.
    ''' </summary>
    Private Shared Function Lines(ParamArray vars As String()) As String()
        Return ReportRunner.Lines("059", "Lista_stoc", "stoc.xml", {"var_per=31.03.2014"}.Concat(vars).ToArray())
    End Function

    <Fact>
    Public Sub ListsSelectedRowsWithAccountWarehouseAndGeneralTotalsThenTheDocumentTypeSummary()
        ' Each value is quantity times unit price. Vopsea gives 4 × 2.3460 = 9.38 out and 7 ×
        ' 2.3460 = 16.42 left; Ciment gives 8 × 20 = 160.00 out and -3 × 20 = -60.00 left. Account
        ' 371 so ends at -60.00 + 16.42 = -43.58 and warehouse 1 at 200.00 - 43.58 = 156.42, and
        ' the general line adds warehouse 2: 156.42 + 15.00 = 171.42. Diluant has no row. The
        ' document-type part is not a total of these rows: overall NIR is 150.00 + 15.00 = 165.00,
        ' against an entry total of 223.46.
        Assert.Equal({
            "GroupHeader2 | Gestiune : | 1 | Depozit",
            "GroupHeader1 | Cont : | 301",
            "Data1 | 1. | P3 | Nisip | t | 50.0000 | 3.000 | 150.00 | 2.000 | 100.00 | 1.00 | 50.00 | 4.000 | 200.00 | R3",
            "GroupFooter1 | TOTAL cont : | 301 | 150.00 | 150.00 | 100.00 | 50.00 | 200.00",
            "GroupHeader1 | Cont : | 371",
            "Data1 | 1. | P1 | Ciment | kg | 20.0000 | 0.000 | 0.00 | 5.000 | 100.00 | 8.00 | 160.00 | -3.000 | -60.00 | R1",
            "Data1 | 2. | P2 | Vopsea | l | 2.3460 | 1.000 | 2.35 | 10.000 | 23.46 | 4.00 | 9.38 | 7.000 | 16.42 | R2",
            "GroupFooter1 | TOTAL cont : | 371 | 2.35 | 2.35 | 123.46 | 169.38 | -43.58",
            "GroupFooter2 | TOTAL gestiune : | 1 | Depozit | 152.35 | 152.35 | 223.46 | 219.38 | 156.42",
            "GroupHeader2 | Gestiune : | 2 | Magazin",
            "GroupHeader1 | Cont : | 371",
            "Data1 | 1. | P4 | Surub | buc | 1.5000 | 10.000 | 15.00 | 0.000 | 0.00 | 0.00 | 0.00 | 10.000 | 15.00 | R4",
            "GroupFooter1 | TOTAL cont : | 371 | 15.00 | 15.00 | 0.00 | 0.00 | 15.00",
            "GroupFooter2 | TOTAL gestiune : | 2 | Magazin | 15.00 | 15.00 | 0.00 | 0.00 | 15.00",
            "GroupFooterBand1 | TOTAL GENERAL | 167.35 | 167.35 | 223.46 | 219.38 | 171.42",
            "GroupHeaderBand2 | Gestiune | Tip document | Valoare intrare | Valoare iesire",
            "GroupHeaderBand3",
            "DataBand1 | 1 | NIR | 150.00 | 0.00",
            "DataBand1 | 1 | BC | 0.00 | 259.38",
            "GroupFooterBand3 | Total gestiune | 1 | 150.00 | 259.38",
            "GroupHeaderBand3",
            "DataBand1 | 2 | NIR | 15.00 | 0.00",
            "GroupFooterBand3 | Total gestiune | 2 | 15.00 | 0.00",
            "GroupHeaderBand4",
            "DataBand2 | NIR | 165.00 | 0.00",
            "DataBand2 | BC | 0.00 | 259.38",
            "GroupFooterBand4 | TOTAL GENERAL | 165.00 | 259.38"},
            Lines("wVisRec=1").SkipWhile(Function(l) Not l.StartsWith("GroupHeader2")).TakeWhile(Function(l) Not l.StartsWith("ReportSummary1")).ToArray())
    End Sub

    <Fact>
    Public Sub WVisRecZeroHidesTheDocumentTypeSummary()
        ' var_densoc and var_cf fill the title line. Without wVisRec the stock totals are
        ' unchanged and none of the document-type summary bands print.
        Dim all As String() = Lines("var_cf=RO123", "var_densoc=Contoso")
        Assert.Contains("ReportTitle1 | Contoso | Cod fiscal : RO123 | Lista stoc perioada  31.03.2014", all)
        Assert.Contains("GroupFooterBand1 | TOTAL GENERAL | 167.35 | 167.35 | 223.46 | 219.38 | 171.42", all)
        Assert.DoesNotContain(all, Function(l) l.StartsWith("GroupHeaderBand2") OrElse l.StartsWith("GroupHeaderBand3") OrElse l.StartsWith("DataBand") OrElse l.StartsWith("GroupFooterBand3") OrElse l.StartsWith("GroupFooterBand4"))
    End Sub
End Class
