''' <summary>
''' 010 Lista_retineri (payroll deductions per employee) through RunReport's entry, on
''' tests/data/010: Avram has two deductions, Toma one, whose subtotal the report leaves out.
''' </summary>
Public Class Report010Tests
    <Fact>
    Public Sub ListsDeductionsWithASubtotalOnlyForEmployeesWithSeveralLines()
        Dim lines As String() = ReportRunner.Lines("010", "Lista_retineri", "wtbl.xml", "var_lunaRO=martie", "var_an=2014")
        Assert.Equal({
            "ReportTitle1 | Cod fiscal : | LISTA RETINERI LUNA  martie - 2014",
            "PageHeader1 | Nr.crt | Marca | Nume si prenume | Retinere | Suma/% | Retinut luna | Ramas",
            "GroupHeader3",
            "Data1 | 1. | 5 | Avram Ion | Pensie alimentara | 25% | 500.00 | 0.00",
            "Data1 | 2. | 5 | Avram Ion | Imprumut CAR | 200 | 200.00 | 1 800.50",
            "GroupFooter1 | Total marca: | 5 Avram Ion | 700.00 | 1800.50",
            "GroupHeader3",
            "Data1 | 3. | 12 | Toma Vlad | Chirie | 300 | 300.00 | 0.00",
            "ReportSummary1 | TOTAL GENERAL | 1 000.00 | 1800.50",
            "PageFooter1 | pagina 1/1 | (c) Northwind Payroll S.R.L.          www.northwind-payroll.example"},
            lines.Skip(1).ToArray())
    End Sub
End Class
