' Computes and prints group totals, a total caption and three signature texts for a Stimulsoft
' report, and adjusts rendering at its start and end. Each totals group follows one cycle. A group
' header's BeginRender resets its sum accumulators and clears their texts. A data band's Rendering
' event then adds each row's values. The header's EndRender attaches a *_GetValue_End delegate
' that formats the finished sum. Data1 feeds the GroupHeaderBand1 totals from wtbl, and DataBand1
' feeds both the GroupHeaderBand2 and GroupHeaderBand3 totals from wtrec.
Imports System.Drawing

Partial Public Class Jurnal_vanzari
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Builds the Text124 total: converts the accumulated Text124_Sum to Decimal, passes it through
    ''' CheckExcelValue, then formats it with the component's own TextFormat. It gives the group's
    ''' full total only when called after DataBand1 has added every row.
    ''' </summary>
    Public Function Text124_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim Value As String = Text124.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text124_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return Value
    End Function
    ''' <summary>
    ''' Builds the total caption from wtrec.EXPLTOT; a value X gives "TOTAL X:".
    ''' </summary>
    Public Sub Text125__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL " & ToString(sender, wtrec.EXPLTOT, True) & ":"
    End Sub
    ''' <summary>
    ''' Supplies the raw Sum expression with StoreToPrinted set, so the rendered copy keeps it. The
    ''' displayed number later comes from Text129_GetValue_End, which GroupHeaderBand2__EndRender
    ''' attaches.
    ''' </summary>
    Public Sub Text129__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(DataBand1,(wtrec.BAZA))}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Same conversion and formatting path as Text124_GetValue_End, applied to Text129_Sum, which
    ''' DataBand1 feeds with wtrec.BAZA.
    ''' </summary>
    Public Function Text129_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim Value As String = Text129.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text129_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return Value
    End Function
    ''' <summary>
    ''' Texts 154, 155 and 156 each show one of wSemnat1, wSemnat2 and wSemnat3, converted through
    ''' ToString with the component as sender.
    ''' </summary>
    Public Sub Text154__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wSemnat1, True)
    End Sub
    Public Sub Text155__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wSemnat2, True)
    End Sub
    Public Sub Text156__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wSemnat3, True)
    End Sub
    ''' <summary>
    ''' When wBlWh is 1, both shapes are repainted gray before any page is built. Any other value
    ''' leaves the brushes as designed.
    ''' </summary>
    Public Sub Jurnal_vanzari_BeginRender(ByVal sender As Object, ByVal e As EventArgs)
        If wBlWh = 1 Then
            Shape1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Gray)
            Shape2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Gray)
        End If
    End Sub
    Public Sub Jurnal_vanzari_EndRender(ByVal sender As Object, ByVal e As EventArgs)
        ' Count - 1 addresses the last rendered page, so this relies on at least one page having
        ' been rendered.
        Dim pg As Stimulsoft.Report.Components.StiPage = Me.RenderedPages.Items(Me.RenderedPages.Count - 1)
        ' Only a page with exactly four components is dropped. A page with any other count is
        ' kept.
        If pg.GetComponents().Count = 4 Then
            Me.RenderedPages.RemoveAt(Me.RenderedPages.Count - 1)
        End If

    End Sub
    ''' <summary>
    ''' Runs as each new group starts. Each Init zeroes an accumulator, and clearing TextValue stops
    ''' the previous group's figure from showing before the new total is attached.
    ''' </summary>
    Public Sub GroupHeaderBand1__BeginRender(ByVal sender As Object, ByVal e As EventArgs)
        Text116_Sum.Init()
        CType(Text116, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text112_Sum.Init()
        CType(Text112, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text114_Sum.Init()
        CType(Text114, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text115_Sum.Init()
        CType(Text115, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text32_Sum.Init()
        CType(Text32, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text33_Sum.Init()
        CType(Text33, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text44_Sum.Init()
        CType(Text44, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text54_Sum.Init()
        CType(Text54, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text57_Sum.Init()
        CType(Text57, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text59_Sum.Init()
        CType(Text59, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text63_Sum.Init()
        CType(Text63, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text73_Sum.Init()
        CType(Text73, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text76_Sum.Init()
        CType(Text76, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text67_Sum.Init()
        CType(Text67, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text68_Sum.Init()
        CType(Text68, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
    End Sub
    ''' <summary>
    ''' After the header is laid out, each total text gets a deferred getter. The text can then be
    ''' filled from its accumulator once Data1 has summed the rows of this group, not when the
    ''' header was first placed.
    ''' </summary>
    Public Sub GroupHeaderBand1__EndRender(ByVal sender As Object, ByVal e As EventArgs)
        CType(Text116, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text116_GetValue_End))
        CType(Text112, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text112_GetValue_End))
        CType(Text114, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text114_GetValue_End))
        CType(Text115, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text115_GetValue_End))
        CType(Text32, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text32_GetValue_End))
        CType(Text33, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text33_GetValue_End))
        CType(Text44, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text44_GetValue_End))
        CType(Text54, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text54_GetValue_End))
        CType(Text57, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text57_GetValue_End))
        CType(Text59, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text59_GetValue_End))
        CType(Text63, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text63_GetValue_End))
        CType(Text73, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text73_GetValue_End))
        CType(Text76, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text76_GetValue_End))
        CType(Text67, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text67_GetValue_End))
        CType(Text68, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text68_GetValue_End))
    End Sub
    ''' <summary>
    ''' Resets only the Text127 and Text128 accumulators. The Text124 and Text129 pair keeps its own
    ''' reset in GroupHeaderBand2.
    ''' </summary>
    Public Sub GroupHeaderBand3__BeginRender(ByVal sender As Object, ByVal e As EventArgs)
        Text127_Sum.Init()
        CType(Text127, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text128_Sum.Init()
        CType(Text128, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
    End Sub
    ''' <summary>
    ''' Attaches the deferred getters for the GroupHeaderBand3 totals, in the same pattern as
    ''' GroupHeaderBand1.
    ''' </summary>
    Public Sub GroupHeaderBand3__EndRender(ByVal sender As Object, ByVal e As EventArgs)
        CType(Text127, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text127_GetValue_End))
        CType(Text128, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text128_GetValue_End))
    End Sub
    ''' <summary>
    ''' Resets the pair that GroupHeaderBand2 totals, independently of the GroupHeaderBand3 pair.
    ''' </summary>
    Public Sub GroupHeaderBand2__BeginRender(ByVal sender As Object, ByVal e As EventArgs)
        Text124_Sum.Init()
        CType(Text124, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text129_Sum.Init()
        CType(Text129, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
    End Sub
    Public Sub GroupHeaderBand2__EndRender(ByVal sender As Object, ByVal e As EventArgs)
        CType(Text124, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text124_GetValue_End))
        CType(Text129, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text129_GetValue_End))
    End Sub
    ''' <summary>
    ''' Runs once per wtbl row and adds each column to its accumulator.
    ''' </summary>
    Public Sub Data1__Rendering(ByVal sender As Object, ByVal e As EventArgs)
        Text116_Sum.CalcItem(wtbl.TEX)
        ' Only rows with TIP = 0 add SUMA. For example, rows (TIP 0, SUMA 100) and (TIP 1, SUMA
        ' 50) give a Text112 total of 100. IIF evaluates both branches, so SUMA is read on every
        ' row.
        Text112_Sum.CalcItem(IIF(wtbl.TIP = 0, wtbl.SUMA, 0D))
        Text114_Sum.CalcItem(wtbl.SUMPI)
        Text115_Sum.CalcItem(wtbl.BEX)
        Text32_Sum.CalcItem(wtbl.LIV_TARA_B)
        Text33_Sum.CalcItem(wtbl.LIV_TARA_T)
        Text44_Sum.CalcItem(wtbl.LIV_NEIMP)
        Text54_Sum.CalcItem(wtbl.TXINV1_B)
        Text57_Sum.CalcItem(wtbl.LIV_SCUT_FD)
        Text59_Sum.CalcItem(wtbl.LIV_SCUT_DD)
        Text63_Sum.CalcItem(wtbl.LIV_REGSPEC_TVA)
        Text73_Sum.CalcItem(wtbl.LV_INTR_145AD)
        Text76_Sum.CalcItem(wtbl.LV_INTR_145BC)
        Text67_Sum.CalcItem(wtbl.PREST_INTRAC_SCDD)
        Text68_Sum.CalcItem(wtbl.PREST_INTRAC_SFDD)
    End Sub
    ''' <summary>
    ''' Each wtrec row is counted twice. TVA and BAZA go into the GroupHeaderBand3 pair and into the
    ''' GroupHeaderBand2 pair, so both group levels total the same rows, each over its own reset
    ''' span.
    ''' </summary>
    Public Sub DataBand1__Rendering(ByVal sender As Object, ByVal e As EventArgs)
        Text127_Sum.CalcItem(wtrec.TVA)
        Text128_Sum.CalcItem(wtrec.BAZA)

        Text124_Sum.CalcItem(wtrec.TVA)
        Text129_Sum.CalcItem(wtrec.BAZA)

    End Sub
    ''' <summary>
    ''' Attaches the deferred getter for Text50 when this band finishes rendering, so its text comes
    ''' from Text50_GetValue_End rather than from the design-time value.
    ''' </summary>
    Public Sub Jurnal_vanzariWordsToEnd__EndRender(ByVal sender As Object, ByVal e As EventArgs)
        CType(Text50, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text50_GetValue_End))
    End Sub
End Class
