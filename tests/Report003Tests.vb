''' <summary>
''' 003 Servicii_medicale (medical services annex) through RunReport's entry, on tests/data/003:
''' doctor 1 (Popescu) has two Consultatii rows of one service and one Interventii row, doctor 2
''' (Ionescu) one Consultatii row. Doctors come in the order of their group key, tbm.ID.
''' </summary>
Public Class Report003Tests
    <Fact>
    Public Sub ListsEachDoctorOnItsOwnPageWithServiceAndKindSubtotals()
        Dim all As String() = ReportRunner.Lines("003", "Servicii_medicale", "servicii.xml", "vPer=03.2014")
        Dim body As String() = all.Where(Function(l) Not l.StartsWith("GroupHeaderBand1") AndAlso Not l.StartsWith("Page1")).ToArray()
        Assert.Equal({
            "-- page 1 --",
            "Data1",
            "GroupHeaderBand4 | Consultatii:",
            "Data2 | 1. | 02/03/2014 | Dobre Elena | Ecografie | 2 | 100.50 | 201.00",
            "Data2 | 2. | 05/03/2014 | Marin Ioana | Ecografie | 1 | 100.50 | 100.50",
            "GroupHeaderBand4 | Interventii:",
            "Data2 | 3. | 10/03/2014 | Stan Maria | Cezariana | 1 | 300.00 | 300.00",
            "FooterBand1 | 4 | 601.50",
            "GroupHeaderBand2 | TIP PRESTATIE | Consultatii | NR. PREST | PRET PRESTATIE | VALOARE PREST.",
            "GroupHeaderBand3",
            "Data3",
            "Data3",
            "GroupFooterBand3 | Ecografie | 3 | 100.50 | 301.50",
            "GroupFooterBand2 | TOTAL  Consultatii | 301.50",
            "GroupHeaderBand2 | TIP PRESTATIE | Interventii | NR. PREST | PRET PRESTATIE | VALOARE PREST.",
            "GroupHeaderBand3",
            "Data3",
            "GroupFooterBand3 | Cezariana | 1 | 300.00 | 300.00",
            "GroupFooterBand2 | TOTAL  Interventii | 300.00",
            "FooterBand2 | TOTAL PRESTATII | 601.50",
            "PageFooter1 | pagina 1/2 | (c) Northwind Labs          www.northwind.example",
            "-- page 2 --",
            "HeaderBand1",
            "Data1",
            "GroupHeaderBand4 | Consultatii:",
            "Data2 | 1. | 07/03/2014 | Vlad Irina | Analize | 3 | 50.00 | 150.00",
            "FooterBand1 | 3 | 150.00",
            "GroupHeaderBand2 | TIP PRESTATIE | Consultatii | NR. PREST | PRET PRESTATIE | VALOARE PREST.",
            "GroupHeaderBand3",
            "Data3",
            "GroupFooterBand3 | Analize | 3 | 50.00 | 150.00",
            "GroupFooterBand2 | TOTAL  Consultatii | 150.00",
            "FooterBand2 | TOTAL PRESTATII | 150.00",
            "PageFooter1 | pagina 2/2 | (c) Northwind Labs          www.northwind.example"}, body)
        Assert.Contains("Popescu Dan", all.First(Function(l) l.StartsWith("GroupHeaderBand1")))
    End Sub
End Class
