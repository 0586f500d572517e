''' <summary>
''' 019 Lista_Cl_Fr (cash and bank journal; another report than 017's) through RunReport's entry,
''' on tests/data/019: rows out of date order, each amount column zero on some rows, one row
''' without a document number.
''' </summary>
Public Class Report019Tests
    <Fact>
    Public Sub ListsOperationsByDateHidingZeroAmountsAndTotalsEachColumn()
        Dim lines As String() = ReportRunner.Lines("019", "Lista_Cl_Fr", "jurnal.xml", "varPer=Martie 2014", "var_densoc=Contoso", "var_cf=RO123")
        Assert.Equal({
            "Data1 | 1. | 02/03/2014 | CH 7 | Vanzare cu amanuntul | 300.00",
            "Data1 | 2. | 05/03/2014 | FC 12 | Incasare client Alfa | 1,250.50",
            "Data1 | 3. | 07/03/2014 | DP 3 | Plata furnizor Beta | 45.25",
            "Data1 | 4. | 09/03/2014 | Ridicare numerar | 1,000.00 | 1,000.00",
            "ReportSummary1 | TOTAL: | 1,300.00 | 1,250.50 | 45.25 | 1,000.00",
            "PageFooter1 | pagina 1/1 | (c) Firma Demo S.R.L.   www.firma-demo.example"}, lines.Skip(3).ToArray())
        Assert.Equal("ReportTitle1 | Contoso | Cod fiscal : RO123 | REGISTRU JURNAL DE INCASARI SI PLATI | Martie 2014", lines(1))
    End Sub
End Class
