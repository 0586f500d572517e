''' <summary>
''' 033 Lista_Balanata (trial balance by account class) through RunReport's entry, on
''' tests/data/033: class 4 with accounts 401, 411 and its total row 4TT (TOT = 1), class 5 with
''' 5121, and 5311 with TOT = -1.
''' </summary>
Public Class Report033Tests
    Private Shared Function Lines(ParamArray fields As String()) As String()
        ' Every call fixes the period at 03.2024, then appends the test's fields.
        Return ReportRunner.Lines("033", "Lista_Balanata", "balanta.xml", {"var_perioada=03.2024"}.Concat(fields).ToArray())
    End Function

    <Fact>
    Public Sub TotalsAccountRowsPerClassAndOverallLeavingOutTotalRowsAndDroppedRows()
        Dim all As String() = Lines()
        ' No company is given, so the title holds only the labels and the period.
        Assert.Equal("ReportTitle1 | Cod fiscal : | perioada | 03.2024", all(1))
        Dim body As String() = all.SkipWhile(Function(l) Not l.StartsWith("GroupHeader1")).TakeWhile(Function(l) Not l.StartsWith("PageFooter")).ToArray()
        ' The 4TT row prints as 4 / TOTAL CLASA 4, but the class footer sums only 401 and 411; for
        ' example, its final debit is 0.00 + 80.00 = 80.00, against the row's netted 0.00 /
        ' 120.00. The grand total adds the class footers, 100.00 + 500.00 = 600.00, so the total
        ' row is not counted twice. 5311 (TOT = -1) is absent.
        Assert.Equal({
            "GroupHeader1",
            "Data1 | 401 | Furnizori | 0.00 | 200.00 | 0.00 | 0.00 | 0.00 | 200.00 | 0.00 | 200.00 | 401",
            "Data1 | 411 | Clienti | 100.00 | 30.00 | 50.00 | 40.00 | 150.00 | 70.00 | 80.00 | 0.00 | 411",
            "Data1 | 4 | TOTAL CLASA 4 | 100.00 | 230.00 | 50.00 | 40.00 | 150.00 | 270.00 | 0.00 | 120.00 | 4",
            "GroupFooter1 | Total clasa 4 | 100.00 | 230.00 | 50.00 | 40.00 | 150.00 | 270.00 | 80.00 | 200.00",
            "GroupHeader1",
            "Data1 | 5121 | Conturi la banci | 500.00 | 0.00 | 20.00 | 70.00 | 520.00 | 70.00 | 450.00 | 0.00 | 5121",
            "GroupFooter1 | Total clasa 5 | 500.00 | 0.00 | 20.00 | 70.00 | 520.00 | 70.00 | 450.00 | 0.00",
            "ReportSummary1 | Total general | 600.00 | 230.00 | 70.00 | 110.00 | 670.00 | 340.00 | 530.00 | 200.00"}, body)
    End Sub

    <Fact>
    Public Sub AWorkingPointShowsInTheTitle()
        ' var_pcl appends a working-point label and its value to the title.
        Assert.Equal("ReportTitle1 | Cod fiscal : | perioada | 03.2024 | punct de lucru : | Hala 2", Lines("var_pcl=Hala 2")(1))
    End Sub
End Class
