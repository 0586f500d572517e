''' <summary>
''' 018 Coasigurati (co-insured dependants per employee) through RunReport's entry, on
''' tests/data/018: Pop Vasile has ALES = 0; Vasile Radu's period has no end (year 2500).
''' </summary>
Public Class Report018Tests
    <Fact>
    Public Sub GroupsSelectedDependantsPerEmployeeAndLeavesAnOpenPeriodWithoutEnd()
        Dim lines As String() = ReportRunner.Lines("018", "Coasigurati", "coasig.xml", "varTitlu=Coasigurati", "var_densoc=Contoso", "var_cf=RO123")
        Assert.Equal({
            "ReportTitle1 | Contoso | Cod fiscal : RO123 | Coasigurati",
            "PageHeader1 | Salariat | In intretinere | Grad rudenie | CNP | De la | pana la",
            "GroupHeader3 | 101 - Pop Mihai",
            "Data1 | 1. | Pop Elena | sotie | 2700202080033 | 01/01/2014 | - | 12/31/2016",
            "Data1 | 2. | Pop Ioana | fiica | 6120505080022 | 03/01/2014 | - | 06/30/2016",
            "GroupFooter1",
            "GroupHeader3 | 102 - Vasile Ana",
            "Data1 | 1. | Vasile Radu | fiu | 5100101080011 | 01/01/2015",
            "GroupFooter1",
            "PageFooter1 | pagina 1/1 | (c) Nordvale S.R.L.          www.nordvale.example"}, lines.Skip(1).ToArray())
    End Sub
End Class
