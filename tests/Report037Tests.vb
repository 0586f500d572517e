''' <summary>
''' 037 Listapontaj (monthly timesheet) through RunReport's entry, on tests/data/037: subunit 1
''' with two employees in group A and one in group B (listed between them), subunit 2 with one.
''' </summary>
Public Class Report037Tests
    <Fact>
    Public Sub GroupsEmployeesBySubunitThenGroupAndShowsOnlyNonZeroExtraHours()
        Dim lines As String() = ReportRunner.Lines("037", "Listapontaj", "pontaj.xml", "var_lunaRO=Martie", "var_an=2024")
        Dim body As String() = lines.SkipWhile(Function(l) Not l.StartsWith("GroupHeader3")).TakeWhile(Function(l) Not l.StartsWith("ReportSummary")).ToArray()
        Assert.Equal({
            "GroupHeader3 | SUBUNITATE : | 1 - Productie",
            "GroupHeaderBand1 | GRUPA : | A",
            "Data1 | 1. | Avram Dan | sudor | 10 | 7-16/1 | 8 | 8 | 16 | 1.",
            "Data1 | 2. | Vasile Ana | sudor | 11 | 7-16/1 | 8 | 8 | 16 | O.som.tehnic: | 4 | 2.",
            "GroupHeaderBand1 | GRUPA : | B",
            "Data1 | 1. | Pop Ion | strungar | 12 | 7-16/1 | 8 | CO | 8 | O.liber platit: | 8 | 8 | 1.",
            "GroupHeader3 | SUBUNITATE : | 2 - Birou",
            "GroupHeaderBand1 | GRUPA : | A",
            "Data1 | 1. | Marin Eva | contabil | 20 | 8-17/1 | 8 | 8 | 16 | Zile casatorie: | 2 | 1."}, body)
        Assert.Contains("| FOAIE COLECTIVA DE PREZENTA | Martie | 2024 |", lines(1))
    End Sub
End Class
