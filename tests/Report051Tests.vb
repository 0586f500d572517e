''' <summary>
''' 051 Report (journal register) through RunReport's entry, on tests/data/051: note 1 with groups
''' 1 (two entries, given out of date order) and 2 (one entry), note 2 with one undated entry.
''' </summary>
Public Class Report051Tests
    ''' <summary>
    ''' Passes the report variables through; with none given, entries are numbered afresh in each
    ''' group.
    ''' </summary>
    Private Shared Function Lines(ParamArray fields As String()) As String()
        Return ReportRunner.Lines("051", "Report", "jurnal.xml", fields)
    End Function

    <Fact>
    Public Sub NumbersEntriesPerGroupAndTotalsGroupsNotesOfSeveralGroupsAndTheJournal()
        ' Entries sort by date, 30/03 before 31/03. Group 1.1 totals 50.00 + 100.00 = 150.00, and
        ' note 1 adds 1.2: 150.00 + 30.00 = 180.00. Note 2 has a single group, so its
        ' GroupFooterBand2 prints no total. The undated entry has no date cell. The journal totals
        ' 180.00 + 12.50 = 192.50.
        Assert.Equal({
            "GroupHeaderBand2 | 1.1 | -     Salarii",
            "Data1 | 1. | 30/03/2024 | avans | 425 | 5311 | 50.00",
            "Data1 | 2. | 31/03/2024 | salariu martie | 641 | 421 | 100.00",
            "GroupFooterBand1 | Total nota | 1.1 | 150.00",
            "GroupHeaderBand2 | 1.2 | -     Salarii",
            "Data1 | 1. | 31/03/2024 | retinere | 421 | 4312 | 30.00",
            "GroupFooterBand1 | Total nota | 1.2 | 30.00",
            "GroupFooterBand2 | Total nota | 1 | 180.00",
            "GroupHeaderBand1",
            "GroupHeaderBand2 | 2.1 | -     Amortizare",
            "Data1 | 1. | amortizare | 6811 | 2813 | 12.50",
            "GroupFooterBand1 | Total nota | 2.1 | 12.50",
            "GroupFooterBand2",
            "ReportSummary1 | TOTAL GENERAL : | 192.50"},
            Lines().SkipWhile(Function(l) Not l.StartsWith("GroupHeaderBand2")).TakeWhile(Function(l) Not l.StartsWith("PageFooter1")).ToArray())
    End Sub

    <Fact>
    Public Sub WithoutResetNumbersEntriesThroughTheJournal()
        ' The second "|"-separated piece of a row is its number; with varResetNrc=False the four
        ' entries run 1. to 4. across groups and notes.
        Assert.Equal({"1.", "2.", "3.", "4."}, Lines("varResetNrc=False").Where(Function(l) l.StartsWith("Data1")).Select(Function(l) l.Split("|"c)(1).Trim()).ToArray())
    End Sub
End Class
