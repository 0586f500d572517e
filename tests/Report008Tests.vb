''' <summary>
''' 008 Statav (payment statement per sub-unit, cash and card) through RunReport's entry, on
''' tests/data/008: Atelier holds Barbu and Matei, and Neales with ALES = 0; Birou holds Zaharia,
''' paid all by card, and a row with ID = 0. The filter drops Neales and the row with ID 0.
''' </summary>
Public Class Report008Tests
    <Fact>
    Public Sub ListsSelectedRowsPerSubunitWithCardAndFullTotals()
        Dim lines As String() = ReportRunner.Lines("008", "Statav", "wtbl.xml", "var_denSm1=avans", "var_denSm2=avans", "var_lunaRO=martie", "var_an=2014")
        Assert.Equal({
            "ReportTitle1 | Cod fiscal : | STAT  AVANS    luna  martie - 2014",
            "PageHeader1 | Nr.crt | Marca | Nume si prenume | Suma avans | card | Suma avans | Semnatura",
            "GroupHeader3 | Subunitate : | Atelier",
            "Data1 | 1. | 5 | Barbu Dan | 0 | 900 | .1",
            "Data1 | 2. | 3 | Matei Ana | 1200 | 1 500 | .2",
            "GroupFooter1 | Total subunitate : | (2) | Atelier | 1200 | 2400",
            "GroupHeader3 | Subunitate : | Birou",
            "Data1 | 3. | 7 | Zaharia Ion | 1500 | 1 500 | /////////////////// | .3",
            "GroupFooter1 | Total subunitate : | (1) | Birou | 1500 | 1500",
            "ReportSummary1 | TOTAL GENERAL | (3) | 2700 | 3900",
            "PageFooter1 | pagina 1/1 | (c) Acme Systems    www.acme.example"},
            lines.Skip(1).ToArray())
    End Sub
End Class
