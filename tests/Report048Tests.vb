''' <summary>
''' 048 Jurnal_cumparari (purchase journal with a VAT recap) through RunReport's entry, on
''' tests/data/048: invoices of Beta and Alfa (TIP 0), Alfa's payment (TIP 1), Delta's invoice with
''' ACTIV = 0; recap rows at 9% (two), 19% (one), exempt (one hidden label row) and one with ACTIV = 0.
''' </summary>
Public Class Report048Tests
    ''' <summary>
    ''' var_PER is the only variable, so both tests read the same output.
    ''' </summary>
    Private Shared Function Lines() As String()
        Return ReportRunner.Lines("048", "Jurnal_cumparari", "jurnal.xml", "var_PER=03.2024")
    End Function

    <Fact>
    Public Sub ListsActiveDocumentsByDateWithTotalsOfInvoicesOnly()
        Dim all As String() = Lines()
        ' Rows come by date, Beta's 03/01 before Alfa's 03/02, and Delta's inactive invoice gives
        ' no row, so numbering stops at 3. The payment (OP 7) prints in a shorter layout. The
        ' footer's total, base and VAT add only the two invoices: 238.00 + 119.00 = 357.00, 200.00
        ' + 100.00 = 300.00 and 38.00 + 19.00 = 57.00.
        Assert.Equal({
            "Data1 | 50.00 | 9.50 | Beta SRL | 1. | 55 | RO22 | 03/01/2024 | 238.00 | 19 | 200.00 | 38.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00",
            "Data1 | 0.00 | 0.00 | Alfa SRL | 2. | 101 | RO11 | 03/02/2024 | 119.00 | 19 | 100.00 | 19.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00",
            "Data1 | 0.00 | 0.00 | 3. | OP 7 | 03/05/2024 | 119.00 | 19% | 0.00 | 0.00",
            "GroupFooterBand1 | 9.50 | 50.00 | 357.00 | 57.00 | 300.00 | 0.00 | 0.00 | 119.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00"},
            all.Where(Function(l) l.StartsWith("Data1") OrElse l.StartsWith("GroupFooterBand1")).ToArray())
    End Sub

    <Fact>
    Public Sub RecapTotalsActiveRowsPerRateAndKindAndHidesOneRowRateTotals()
        Dim all As String() = Lines()
        ' The 9% rate groups two rows: 100.00 + 50.00 = 150.00 base and 9.00 + 4.50 = 13.50 VAT.
        ' The 19% rate has one row and gets no GroupFooterBand3, yet the taxable total still
        ' includes it: 150.00 + 300.00 = 450.00 and 13.50 + 57.00 = 70.50. The ACTIV = 0 recap row
        ' shows nowhere.
        Assert.Equal({
            "DataBand1 | Achizitii 9% bunuri | Baza : | 100.00 | Tva : | 9.00",
            "DataBand1 | Achizitii 9% servicii | Baza : | 50.00 | Tva : | 4.50",
            "GroupFooterBand3 | TOTAL taxabile 9%: | 150.00 | 13.50",
            "DataBand1 | Achizitii 19% | Baza : | 300.00 | Tva : | 57.00",
            "GroupFooterBand2 | TOTAL taxabile: | 450.00 | 70.50",
            "DataBand1 | Scutite | 20.00",
            "GroupFooterBand2 | TOTAL scutite: | 20.00 | 0.00"},
            all.Where(Function(l) l.StartsWith("DataBand1") OrElse l.StartsWith("GroupFooterBand2") OrElse l.StartsWith("GroupFooterBand3")).ToArray())
    End Sub
End Class
