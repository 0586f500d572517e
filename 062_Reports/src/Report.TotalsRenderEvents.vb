' Keeps two parallel sets of six running totals for a report: one tied to GroupHeader1, one to the
' Data1 band. For each set, the BeginRender handler resets the accumulators and blanks the
' matching text boxes. The Rendering handler then feeds the same six wtbl fields into them.
' Finally the EndRender handler attaches a GetValue_End callback to each text box to supply its
' text. Each set relies on that begin, rendering, end order, and Text50 only receives a callback,
' with no accumulator here.
Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Resetting the accumulators and clearing TextValue keeps a box from carrying totals or text
    ''' from the previous group into the new one.
    ''' </summary>
    Public Sub GroupHeader1__BeginRender(sender As System.Object, e As System.EventArgs)
        Text13_Sum.Init()
        CType(Text13, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text16_Sum.Init()
        CType(Text16, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text17_Sum.Init()
        CType(Text17, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text27_Sum.Init()
        CType(Text27, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text29_Sum.Init()
        CType(Text29, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text37_Sum.Init()
        CType(Text37, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
    End Sub


    ''' <summary>
    ''' Pairs with GroupHeader1__BeginRender; between the two, GroupHeader1__Rendering has fed the
    ''' six accumulators, and each box gets its text from its own callback.
    ''' </summary>
    Public Sub GroupHeader1__EndRender(sender As System.Object, e As System.EventArgs)
        CType(Text13, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Text13_GetValue_End)
        CType(Text16, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Text16_GetValue_End)
        CType(Text17, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Text17_GetValue_End)
        CType(Text27, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Text27_GetValue_End)
        CType(Text29, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Text29_GetValue_End)
        CType(Text37, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Text37_GetValue_End)
    End Sub


    ''' <summary>
    ''' Same reset pattern as GroupHeader1__BeginRender, but for the Data1 band's separate six
    ''' accumulators, so the two sets never share state.
    ''' </summary>
    Public Sub Data1__BeginRender(sender As System.Object, e As System.EventArgs)
        Text24_Sum.Init()
        CType(Text24, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text49_Sum.Init()
        CType(Text49, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text52_Sum.Init()
        CType(Text52, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text55_Sum.Init()
        CType(Text55, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text56_Sum.Init()
        CType(Text56, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text39_Sum.Init()
        CType(Text39, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
    End Sub


    Public Sub Data1__EndRender(sender As System.Object, e As System.EventArgs)
        CType(Text24, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Text24_GetValue_End)
        CType(Text49, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Text49_GetValue_End)
        CType(Text52, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Text52_GetValue_End)
        CType(Text55, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Text55_GetValue_End)
        CType(Text56, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Text56_GetValue_End)
        CType(Text39, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Text39_GetValue_End)
    End Sub


    ''' <summary>
    ''' Field-to-box pairing mirrors Data1__Rendering: MIC_DEJUN goes to Text13 here and to Text24
    ''' there, so adding a column means extending both Rendering lists and all four Begin/End
    ''' handlers.
    ''' </summary>
    Public Sub GroupHeader1__Rendering(sender As System.Object, e As System.EventArgs)
        Text13_Sum.CalcItem(wtbl.MIC_DEJUN)
        Text16_Sum.CalcItem(wtbl.PRANZ)
        Text17_Sum.CalcItem(wtbl.PRANZ_SUPA)
        Text27_Sum.CalcItem(wtbl.CINA)
        Text29_Sum.CalcItem(wtbl.CINA_SUPA)
        Text37_Sum.CalcItem(wtbl.SUPA)
    End Sub


    Public Sub Data1__Rendering(sender As System.Object, e As System.EventArgs)
        Text24_Sum.CalcItem(wtbl.MIC_DEJUN)
        Text49_Sum.CalcItem(wtbl.PRANZ)
        Text52_Sum.CalcItem(wtbl.PRANZ_SUPA)
        Text55_Sum.CalcItem(wtbl.CINA)
        Text56_Sum.CalcItem(wtbl.CINA_SUPA)
        Text39_Sum.CalcItem(wtbl.SUPA)
    End Sub


    ''' <summary>
    ''' Text50 has no Init or CalcItem step in these handlers.
    ''' </summary>
    Public Sub ReportWordsToEnd__EndRender(sender As System.Object, e As System.EventArgs)
        CType(Text50, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Text50_GetValue_End)
    End Sub
End Class
