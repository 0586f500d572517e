''' <summary>
''' 026 Report (general ledger) through RunReport's entry, on tests/data/026: accounts 401 and 411
''' print; 5121 (ALES = 0) and 704 (no ID) are dropped; each account lists only its own debit and
''' credit entries.
''' </summary>
Public Class Report026Tests
    <Fact>
    Public Sub ListsEachSelectedAccountsOwnEntriesTurnoverAndClosingBalance()
        Dim lines As String() = ReportRunner.Lines("026", "Report", "cartem.xml")
        Assert.Equal({
            "GroupHeaderBand1 | 401    - Furnizori",
            "DataBand1 | Sold initial creditor : | 100.00",
            "DataBand3 | 5121 | 50.00",
            "DataBand4 | 371 | 120.00",
            "GroupFooterBand1 | Sold final creditor : | 170.00 | Rulaj total: | 50.00 | Rulaj total: | 120.00",
            "GroupHeaderBand1 | 411    - Clienti",
            "DataBand1 | Sold initial debitor : | 500.00",
            "DataBand3 | 704 | 200.00",
            "DataBand3 | 4427 | 38.00",
            "DataBand4 | 5121 | 300.00",
            "GroupFooterBand1 | Sold final debitor : | 438.00 | Rulaj total: | 238.00 | Rulaj total: | 300.00"},
            lines.Where(Function(l) l.StartsWith("Group") OrElse l.StartsWith("DataBand")).ToArray())
    End Sub

    <Fact>
    Public Sub NetsAnOpeningBalanceThatHasBothSides()
        ' solduri.xml: account 473 opens with 500 debit and 100 credit.
        Dim lines As String() = ReportRunner.Lines("026", "Report", "solduri.xml")
        Assert.Contains("DataBand1 | Sold initial debitor : | 400.00", lines)
    End Sub
End Class
