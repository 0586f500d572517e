''' <summary>
''' 006 Lista_Cl_Fr (sheet of miscellaneous operations) through RunReport's entry, on
''' tests/data/006: three operations, the second without date and document number.
''' </summary>
Public Class Report006Tests
    <Fact>
    Public Sub ListsOperationsWithBlankMissingDateAndDocumentAndTheTotal()
        Dim lines As String() = ReportRunner.Lines("006", "Lista_Cl_Fr", "wtbl.xml", "var_per=03.2014", "varPentru=Casa")
        Assert.Equal({
            "Data1 | 1. | 03/03/2014 | 12 | Alfa SRL | compensare | 1,234,567.50",
            "Data1 | 2. | Beta SA | regularizare | -20.00",
            "Data1 | 3. | 10/03/2014 | 7 | Gama SRL | diferente curs | 100.25",
            "ReportSummary1 | TOTAL: | 1,234,647.75",
            "PageFooter1 | pagina 1 din 1 | (c) Sample Company S.R.L.   www.samplecompany.example"},
            lines.Skip(3).ToArray())
    End Sub
End Class
