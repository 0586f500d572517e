''' <summary>
''' 052 Lista_stat (pay list) through RunReport's entry, on tests/data/052: sub-unit 01 Atelier
''' (Ionescu; Popescu, paid by card), sub-unit 02 Birou (Vasile; Georgescu with ALES1 = 0).
''' </summary>
Public Class Report052Tests
    ''' <summary>
    ''' vTxtSubgr=Sectie is always passed first and a test's own variables follow; it supplies the
    ''' "Sectie :" group caption.
    ''' </summary>
    Private Shared Function Lines(ParamArray fields As String()) As String()
        Return ReportRunner.Lines("052", "Lista_stat", "stat.xml", {"vTxtSubgr=Sectie"}.Concat(fields).ToArray())
    End Function

    <Fact>
    Public Sub ListsSelectedEmployeesBySubUnitDescendingWithCountsAndTotals()
        ' Sub-units come in descending code order, 02 before 01. Georgescu (ALES1 = 0) is left
        ' out, so Birou counts (1) and the general count is (3). Totals are 1500 + 2300 = 3800 and
        ' 1800 + 3800 = 5600. Card-paid Popescu gets an extra slashed cell.
        Assert.Equal({
            "GroupHeader1 | Sectie : | 02 - Birou",
            "Data1 | 1. | Vasile Ana | 7 | 2850202123456 | contabil | 1 800 | 1.",
            "GroupFooter1 | Total | (1) | 02 - Birou | 1800",
            "GroupHeader1 | Sectie : | 01 - Atelier",
            "Data1 | 1. | Ionescu Ion | 12 | 1800101123456 | strungar | 1 500 | 1.",
            "Data1 | 2. | Popescu Dan | 15 | 1790303123456 | sudor | 2 300 | /////////////// | 2.",
            "GroupFooter1 | Total | (2) | 01 - Atelier | 3800",
            "ReportSummaryBand1 | TOTAL GENERAL | (3) | 5600"},
            Lines().SkipWhile(Function(l) Not l.StartsWith("GroupHeader1")).TakeWhile(Function(l) Not l.StartsWith("PageFooter1")).ToArray())
    End Sub

    <Fact>
    Public Sub NewPageGrpStartsEachLaterSubUnitOnANewPageAndShowLunaShowsTheMonth()
        Dim marks As String() = Lines("var_NewPageGrp=True", "wShowLuna=1").Where(Function(l) l.StartsWith("-- page") OrElse l.StartsWith("GroupHeader1") OrElse l.StartsWith("Data1")).ToArray()
        ' Seven marks: page 1, Birou's header, Vasile, page 2, Atelier's header, Ionescu and
        ' Popescu. The first sub-unit starts on page 1 with no empty page before it.
        Assert.Equal(7, marks.Length)
        Assert.Equal("-- page 1 --", marks(0))
        Assert.EndsWith("02 - Birou", marks(1))
        ' marks(2) is Vasile's row, which carries the month name once wShowLuna=1.
        Assert.Contains("| martie |", marks(2))
        Assert.Equal("-- page 2 --", marks(3))
        Assert.EndsWith("01 - Atelier", marks(4))
    End Sub
End Class
