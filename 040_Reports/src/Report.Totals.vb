' Accumulates twelve per-row amounts for a report and fills the matching text boxes with the
' results once rendering of the related bands ends. Data1__Rendering runs for each data row and
' feeds fields SUMASEMN1 to SUMASEMN12 into the aggregators Text31_Sum to Text42_Sum.
' GroupHeaderBand1__EndRender then hands Text31 to Text42 callbacks that supply their text. Those
' callbacks read the accumulated totals, so the rows must be rendered first.
Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' The text is set through a StiGetValue delegate rather than as a fixed string, so the value
    ''' is produced when the _End callback runs. This happens after the rows have added to the sums.
    ''' </summary>
    Public Sub GroupHeaderBand1__EndRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DirectCast(Text31, Stimulsoft.Report.Components.StiSimpleText).SetText(new Stimulsoft.Report.Components.StiGetValue(AddressOf Text31_GetValue_End))
        DirectCast(Text32, Stimulsoft.Report.Components.StiSimpleText).SetText(new Stimulsoft.Report.Components.StiGetValue(AddressOf Text32_GetValue_End))
        DirectCast(Text33, Stimulsoft.Report.Components.StiSimpleText).SetText(new Stimulsoft.Report.Components.StiGetValue(AddressOf Text33_GetValue_End))
        DirectCast(Text34, Stimulsoft.Report.Components.StiSimpleText).SetText(new Stimulsoft.Report.Components.StiGetValue(AddressOf Text34_GetValue_End))
        DirectCast(Text35, Stimulsoft.Report.Components.StiSimpleText).SetText(new Stimulsoft.Report.Components.StiGetValue(AddressOf Text35_GetValue_End))
        DirectCast(Text36, Stimulsoft.Report.Components.StiSimpleText).SetText(new Stimulsoft.Report.Components.StiGetValue(AddressOf Text36_GetValue_End))
        DirectCast(Text37, Stimulsoft.Report.Components.StiSimpleText).SetText(new Stimulsoft.Report.Components.StiGetValue(AddressOf Text37_GetValue_End))
        DirectCast(Text38, Stimulsoft.Report.Components.StiSimpleText).SetText(new Stimulsoft.Report.Components.StiGetValue(AddressOf Text38_GetValue_End))
        DirectCast(Text39, Stimulsoft.Report.Components.StiSimpleText).SetText(new Stimulsoft.Report.Components.StiGetValue(AddressOf Text39_GetValue_End))
        DirectCast(Text40, Stimulsoft.Report.Components.StiSimpleText).SetText(new Stimulsoft.Report.Components.StiGetValue(AddressOf Text40_GetValue_End))
        DirectCast(Text41, Stimulsoft.Report.Components.StiSimpleText).SetText(new Stimulsoft.Report.Components.StiGetValue(AddressOf Text41_GetValue_End))
        DirectCast(Text42, Stimulsoft.Report.Components.StiSimpleText).SetText(new Stimulsoft.Report.Components.StiGetValue(AddressOf Text42_GetValue_End))
    End Sub

    ''' <summary>
    ''' Runs once for each rendered data row, so every row adds its twelve values to the running
    ''' aggregators.
    ''' </summary>
    Public Sub Data1__Rendering(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Index n maps to component 30+n, so SUMASEMN1 feeds Text31_Sum and SUMASEMN12 feeds
        ' Text42_Sum.
        Text31_Sum.CalcItem(wtbl.SUMASEMN1)
        Text32_Sum.CalcItem(wtbl.SUMASEMN2)
        Text33_Sum.CalcItem(wtbl.SUMASEMN3)
        Text34_Sum.CalcItem(wtbl.SUMASEMN4)
        Text35_Sum.CalcItem(wtbl.SUMASEMN5)
        Text36_Sum.CalcItem(wtbl.SUMASEMN6)
        Text37_Sum.CalcItem(wtbl.SUMASEMN7)
        Text38_Sum.CalcItem(wtbl.SUMASEMN8)
        Text39_Sum.CalcItem(wtbl.SUMASEMN9)
        Text40_Sum.CalcItem(wtbl.SUMASEMN10)
        Text41_Sum.CalcItem(wtbl.SUMASEMN11)
        Text42_Sum.CalcItem(wtbl.SUMASEMN12)
    End Sub

    ''' <summary>
    ''' Uses the same deferred callback pattern for Text50, tied to the end of the ReportWordsToEnd
    ''' band.
    ''' </summary>
    Public Sub ReportWordsToEnd__EndRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DirectCast(Text50, Stimulsoft.Report.Components.StiSimpleText).SetText(new Stimulsoft.Report.Components.StiGetValue(AddressOf Text50_GetValue_End))
    End Sub

End Class
