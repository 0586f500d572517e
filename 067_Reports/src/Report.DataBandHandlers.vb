' Collects per-row values of the Data1 band into accumulators and shows their results in text
' components once the band finishes. The report engine calls Data1__BeginRender first to reset one
' group of 25 accumulators and blank their texts. It then calls Data1__Rendering for each row,
' which feeds fields of wtbl into two groups of 25 accumulators. Data1__EndRender runs last and
' attaches deferred value callbacks to the texts of the group that was reset. ReportWordsToEnd has
' its own end-of-render hook, which binds Text50.
Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Runs before the band's first row. Each accumulator is paired with the text of the same
    ''' number, and the two are reset together so figures from an earlier render of the band don't
    ''' carry into the next one.
    ''' </summary>
    Public Sub Data1__BeginRender(sender As Object, e As EventArgs)
        Text22_Sum.Init()
        ' The text is cleared here and is refilled only through the callback attached in
        ' Data1__EndRender.
        Text22.TextValue = ""
        Text24_Sum.Init()
        Text24.TextValue = ""
        Text49_Sum.Init()
        Text49.TextValue = ""
        Text52_Sum.Init()
        Text52.TextValue = ""
        Text55_Sum.Init()
        Text55.TextValue = ""
        Text56_Sum.Init()
        Text56.TextValue = ""
        Text84_Sum.Init()
        Text84.TextValue = ""
        Text85_Sum.Init()
        Text85.TextValue = ""
        Text86_Sum.Init()
        Text86.TextValue = ""
        Text87_Sum.Init()
        Text87.TextValue = ""
        Text88_Sum.Init()
        Text88.TextValue = ""
        Text89_Sum.Init()
        Text89.TextValue = ""
        Text90_Sum.Init()
        Text90.TextValue = ""
        Text91_Sum.Init()
        Text91.TextValue = ""
        Text92_Sum.Init()
        Text92.TextValue = ""
        Text93_Sum.Init()
        Text93.TextValue = ""
        Text94_Sum.Init()
        Text94.TextValue = ""
        Text95_Sum.Init()
        Text95.TextValue = ""
        Text96_Sum.Init()
        Text96.TextValue = ""
        Text97_Sum.Init()
        Text97.TextValue = ""
        Text112_Sum.Init()
        Text112.TextValue = ""
        Text113_Sum.Init()
        Text113.TextValue = ""
        Text114_Sum.Init()
        Text114.TextValue = ""
        Text115_Sum.Init()
        Text115.TextValue = ""
        Text116_Sum.Init()
        Text116.TextValue = ""
    End Sub
    ''' <summary>
    ''' Runs after the last row, when the accumulators hold their final state. The texts get
    ''' delegates instead of literal strings, so their values come from the matching _GetValue_End
    ''' methods. Each SetText here names a text that Data1__BeginRender resets and Data1__Rendering
    ''' feeds.
    ''' </summary>
    Public Sub Data1__EndRender(sender As Object, e As EventArgs)
        Text22.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Me.Text22_GetValue_End))
        Text24.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Me.Text24_GetValue_End))
        Text49.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Me.Text49_GetValue_End))
        Text52.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Me.Text52_GetValue_End))
        Text55.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Me.Text55_GetValue_End))
        Text56.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Me.Text56_GetValue_End))
        Text84.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Me.Text84_GetValue_End))
        Text85.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Me.Text85_GetValue_End))
        Text86.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Me.Text86_GetValue_End))
        Text87.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Me.Text87_GetValue_End))
        Text88.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Me.Text88_GetValue_End))
        Text89.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Me.Text89_GetValue_End))
        Text90.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Me.Text90_GetValue_End))
        Text91.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Me.Text91_GetValue_End))
        Text92.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Me.Text92_GetValue_End))
        Text93.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Me.Text93_GetValue_End))
        Text94.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Me.Text94_GetValue_End))
        Text95.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Me.Text95_GetValue_End))
        Text96.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Me.Text96_GetValue_End))
        Text97.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Me.Text97_GetValue_End))
        Text112.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Me.Text112_GetValue_End))
        Text113.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Me.Text113_GetValue_End))
        Text114.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Me.Text114_GetValue_End))
        Text115.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Me.Text115_GetValue_End))
        Text116.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Me.Text116_GetValue_End))
    End Sub
    ''' <summary>
    ''' Called once per data row while wtbl is on that row. Every accumulator gets exactly one item
    ''' per row, so with 3 rows each receives 3 items.
    ''' </summary>
    Public Sub Data1__Rendering(sender As Object, e As EventArgs)
        ' In this first group, the accumulators are fed here but are not reset in
        ' Data1__BeginRender. CREATININA goes to Text72 after ALTELE, while in the second group it
        ' goes to Text86 between UREE and TGP. The field named, not the position in the list,
        ' decides the pairing.
        Text13_Sum.CalcItem(wtbl.CA)
        Text16_Sum.CalcItem(wtbl.HLG)
        Text17_Sum.CalcItem(wtbl.TQ)
        Text21_Sum.CalcItem(wtbl.TH)
        Text27_Sum.CalcItem(wtbl.INR)
        Text29_Sum.CalcItem(wtbl.APTT)
        Text70_Sum.CalcItem(wtbl.FIBRINOGEN)
        Text71_Sum.CalcItem(wtbl.UREE)
        Text73_Sum.CalcItem(wtbl.TGP)
        Text74_Sum.CalcItem(wtbl.TGO)
        Text75_Sum.CalcItem(wtbl.GLICEMIE)
        Text76_Sum.CalcItem(wtbl.BILIRUBINA_T)
        Text77_Sum.CalcItem(wtbl.BILIRUBINA_D)
        Text78_Sum.CalcItem(wtbl.PROTEINA_R)
        Text79_Sum.CalcItem(wtbl.EX_URINA)
        Text80_Sum.CalcItem(wtbl.UROCULTURA)
        Text81_Sum.CalcItem(wtbl.CULTURI)
        Text82_Sum.CalcItem(wtbl.TESTHIV)
        Text83_Sum.CalcItem(wtbl.ALTELE)
        Text72_Sum.CalcItem(wtbl.CREATININA)
        Text107_Sum.CalcItem(wtbl.COPRO)
        Text108_Sum.CalcItem(wtbl.BHCG)
        Text109_Sum.CalcItem(wtbl.VSH)
        Text110_Sum.CalcItem(wtbl.RH)
        Text111_Sum.CalcItem(wtbl.GSANGUIN)
        ' This second group matches the 25 pairs reset in Data1__BeginRender and bound in
        ' Data1__EndRender. Adding or removing a field here means changing all three handlers to
        ' match.
        Text22_Sum.CalcItem(wtbl.CA)
        Text24_Sum.CalcItem(wtbl.HLG)
        Text49_Sum.CalcItem(wtbl.TQ)
        Text52_Sum.CalcItem(wtbl.TH)
        Text55_Sum.CalcItem(wtbl.INR)
        Text56_Sum.CalcItem(wtbl.APTT)
        Text84_Sum.CalcItem(wtbl.FIBRINOGEN)
        Text85_Sum.CalcItem(wtbl.UREE)
        Text86_Sum.CalcItem(wtbl.CREATININA)
        Text87_Sum.CalcItem(wtbl.TGP)
        Text88_Sum.CalcItem(wtbl.TGO)
        Text89_Sum.CalcItem(wtbl.GLICEMIE)
        Text90_Sum.CalcItem(wtbl.BILIRUBINA_T)
        Text91_Sum.CalcItem(wtbl.BILIRUBINA_D)
        Text92_Sum.CalcItem(wtbl.PROTEINA_R)
        Text93_Sum.CalcItem(wtbl.EX_URINA)
        Text94_Sum.CalcItem(wtbl.UROCULTURA)
        Text95_Sum.CalcItem(wtbl.CULTURI)
        Text96_Sum.CalcItem(wtbl.TESTHIV)
        Text97_Sum.CalcItem(wtbl.ALTELE)
        Text112_Sum.CalcItem(wtbl.COPRO)
        Text113_Sum.CalcItem(wtbl.BHCG)
        Text114_Sum.CalcItem(wtbl.VSH)
        Text115_Sum.CalcItem(wtbl.RH)
        Text116_Sum.CalcItem(wtbl.GSANGUIN)
    End Sub
    ''' <summary>
    ''' Uses the same deferred pattern as Data1__EndRender, applied to Text50 when the
    ''' ReportWordsToEnd component finishes rendering.
    ''' </summary>
    Public Sub ReportWordsToEnd__EndRender(sender As Object, e As EventArgs)
        Text50.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Me.Text50_GetValue_End))
    End Sub
End Class
