' Builds the money totals of a stock listing report at four levels: GroupHeaderBand1
' (Text77–Text80), GroupHeader1 (Text48, Text49, Text33, Text62), GroupHeader2 (Text50, Text51,
' Text34, Text63) and the Data1 band (Text64, Text52, Text53, Text35). Each level keeps four
' running sums: INTRARE at PRET1, IESIRE at PRET2, CANT at PRET2, and (CANT − INTRARE + IESIRE) at
' PRET1. A level's BeginRender handler resets its sums and blanks its texts, and Data1__Rendering
' adds every row to all sixteen sums. The EndRender handler then gives each text box a delegate
' that formats the finished sum. This order must hold, or a total will carry rows from an earlier
' group or print empty.
Partial Public Class Lista_stoc
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Runs after GroupHeader1 has finished, once GroupHeader1__EndRender has bound it. It converts
    ''' whatever the aggregate returns to Decimal through ChangeType, passes it through
    ''' CheckExcelValue with the rendering component, and applies the box's own TextFormat.
    ''' Text48_Sum receives INTRARE × PRET1 per row in Data1__Rendering.
    ''' </summary>
    Public Function Text48_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return Text48.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text48_Sum.GetValue(), GetType(Decimal), True))))
    End Function

    ''' <summary>
    ''' Only a placeholder is given here, not the real number. The "#%#{...}" expression describes
    ''' the total, and StoreToPrinted keeps that text on the printed copy of the component. The real
    ''' figure is written later by Text49_GetValue_End, once all rows of the group are summed.
    ''' </summary>
    Public Sub Text49__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(Math.Round((stoc.IESIRE)*(stoc.PRET2),2)))}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Formats the GroupHeader1 sum of IESIRE × PRET2, with each product rounded to 2 decimals
    ''' before it was added.
    ''' </summary>
    Public Function Text49_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return Text49.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text49_Sum.GetValue(), GetType(Decimal), True))))
    End Function

    Public Sub Text33__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(Math.Round(stoc.CANT*stoc.PRET2,2)))}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text33_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return Text33.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text33_Sum.GetValue(), GetType(Decimal), True))))
    End Function

    ''' <summary>
    ''' Placeholder for the GroupHeader1 total of (CANT − INTRARE + IESIRE) × PRET1. For example,
    ''' CANT 10, INTRARE 4, IESIRE 3 and PRET1 2.5 give 9 × 2.5 = 22.50 for that row.
    ''' </summary>
    Public Sub Text62__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(Math.Round((stoc.CANT-stoc.INTRARE+stoc.IESIRE)*stoc.PRET1,2)))}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text62_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return Text62.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text62_Sum.GetValue(), GetType(Decimal), True))))
    End Function

    ''' <summary>
    ''' Fixed caption shown next to the group's name (Text17) and its totals.
    ''' </summary>
    Public Sub Text16__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL gestiune : "
    End Sub

    ''' <summary>
    ''' Fills the group caption with DEN_GEST from the current stoc row. It uses the report's
    ''' ToString helper with the sender instead of a plain conversion.
    ''' </summary>
    Public Sub Text17__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stoc.DEN_GEST, True)
    End Sub

    ''' <summary>
    ''' Placeholder for the GroupHeader2 total of INTRARE × PRET1. The real value comes from
    ''' Text50_GetValue_End after GroupHeader2__EndRender binds it.
    ''' </summary>
    Public Sub Text50__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(Math.Round(stoc.INTRARE*stoc.PRET1,2)))}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text50_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return Text50.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text50_Sum.GetValue(), GetType(Decimal), True))))
    End Function

    ''' <summary>
    ''' Placeholder for the GroupHeader2 total of IESIRE × PRET2.
    ''' </summary>
    Public Sub Text51__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(Math.Round(stoc.IESIRE*stoc.PRET2,2)))}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text51_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return Text51.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text51_Sum.GetValue(), GetType(Decimal), True))))
    End Function

    ''' <summary>
    ''' Shows ID_GEST of the current row through the same ToString helper as Text17.
    ''' </summary>
    Public Sub Text59__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stoc.ID_GEST, True)
    End Sub

    ''' <summary>
    ''' Placeholder for the GroupHeader2 total of CANT × PRET2.
    ''' </summary>
    Public Sub Text34__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(Math.Round(stoc.CANT*stoc.PRET2,2)))}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text34_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return Text34.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text34_Sum.GetValue(), GetType(Decimal), True))))
    End Function

    ''' <summary>
    ''' Placeholder for the GroupHeader2 total of (CANT − INTRARE + IESIRE) × PRET1. The extra
    ''' parentheses around PRET1 do not change the result compared with Text62.
    ''' </summary>
    Public Sub Text63__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(Math.Round((stoc.CANT-stoc.INTRARE+stoc.IESIRE)*(stoc.PRET1),2)))}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text63_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return Text63.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text63_Sum.GetValue(), GetType(Decimal), True))))
    End Function

    ''' <summary>
    ''' Placeholder for the Data1-level total of (CANT − INTRARE + IESIRE) × PRET1. Its sum is reset
    ''' in Data1__BeginRender, not in a group header.
    ''' </summary>
    Public Sub Text64__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(Math.Round((stoc.CANT-stoc.INTRARE+stoc.IESIRE)*stoc.PRET1,2)))}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text64_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return Text64.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text64_Sum.GetValue(), GetType(Decimal), True))))
    End Function

    ''' <summary>
    ''' Placeholder for the Data1-level total of INTRARE × PRET1.
    ''' </summary>
    Public Sub Text52__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(Math.Round(stoc.INTRARE*stoc.PRET1,2)))}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text52_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return Text52.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text52_Sum.GetValue(), GetType(Decimal), True))))
    End Function

    ''' <summary>
    ''' Placeholder for the Data1-level total of IESIRE × PRET2.
    ''' </summary>
    Public Sub Text53__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(Math.Round(stoc.IESIRE*stoc.PRET2,2)))}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text53_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return Text53.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text53_Sum.GetValue(), GetType(Decimal), True))))
    End Function

    ''' <summary>
    ''' Placeholder for the Data1-level total of CANT × PRET2.
    ''' </summary>
    Public Sub Text35__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(Math.Round((stoc.CANT)*(stoc.PRET2),2)))}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text35_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return Text35.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text35_Sum.GetValue(), GetType(Decimal), True))))
    End Function

    ''' <summary>
    ''' Fixed signature captions (Text56, Text57, Text55) printed with the grand total block.
    ''' </summary>
    Public Sub Text56__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Director economic :"
    End Sub

    Public Sub Text57__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Intocmit : "
    End Sub

    Public Sub Text55__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Gestionar :"
    End Sub

    ''' <summary>
    ''' Caption for the top-level totals in Text77–Text80.
    ''' </summary>
    Public Sub Text54__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL GENERAL"
    End Sub

    ''' <summary>
    ''' Starts a new GroupHeaderBand1 group by resetting its four sums to zero. Without Init the
    ''' previous group's rows would be carried into this one. Clearing TextValue keeps a stale
    ''' formatted figure from showing before the new total is bound.
    ''' </summary>
    Public Sub GroupHeaderBand1__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text77_Sum.Init()
        ' The cast is needed because TextValue and SetText belong to StiSimpleText, not to the
        ' declared component type.
        CType(Text77, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text78_Sum.Init()
        CType(Text78, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text79_Sum.Init()
        CType(Text79, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text80_Sum.Init()
        CType(Text80, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
    End Sub

    ''' <summary>
    ''' Binds the deferred formatters only after the group's rows have gone through
    ''' Data1__Rendering. When the text is resolved, each delegate then reads a complete sum.
    ''' </summary>
    Public Sub GroupHeaderBand1__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        CType(Text77, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text77_GetValue_End))
        CType(Text78, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text78_GetValue_End))
        CType(Text79, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text79_GetValue_End))
        CType(Text80, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text80_GetValue_End))
    End Sub

    ''' <summary>
    ''' Same reset as GroupHeaderBand1, but for the four GroupHeader1 sums. It runs at the start of
    ''' each GroupHeader1 group, so its totals cover only that group's rows.
    ''' </summary>
    Public Sub GroupHeader1__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text48_Sum.Init()
        CType(Text48, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text49_Sum.Init()
        CType(Text49, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text33_Sum.Init()
        CType(Text33, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text62_Sum.Init()
        CType(Text62, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
    End Sub

    ''' <summary>
    ''' Binds Text48, Text49, Text33 and Text62 to their _GetValue_End formatters now that
    ''' GroupHeader1's rows are summed.
    ''' </summary>
    Public Sub GroupHeader1__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        CType(Text48, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text48_GetValue_End))
        CType(Text49, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text49_GetValue_End))
        CType(Text33, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text33_GetValue_End))
        CType(Text62, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text62_GetValue_End))
    End Sub

    ''' <summary>
    ''' Resets the GroupHeader2 sums at the start of each GroupHeader2 group.
    ''' </summary>
    Public Sub GroupHeader2__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text50_Sum.Init()
        CType(Text50, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text51_Sum.Init()
        CType(Text51, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text34_Sum.Init()
        CType(Text34, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text63_Sum.Init()
        CType(Text63, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
    End Sub

    ''' <summary>
    ''' Binds the GroupHeader2 formatters once that group has ended.
    ''' </summary>
    Public Sub GroupHeader2__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        CType(Text50, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text50_GetValue_End))
        CType(Text51, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text51_GetValue_End))
        CType(Text34, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text34_GetValue_End))
        CType(Text63, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text63_GetValue_End))
    End Sub

    ''' <summary>
    ''' Resets the Data1-level sums when Data1 starts rendering. Their totals therefore cover only
    ''' the rows of that Data1 pass, not those of the enclosing groups.
    ''' </summary>
    Public Sub Data1__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text64_Sum.Init()
        CType(Text64, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text52_Sum.Init()
        CType(Text52, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text53_Sum.Init()
        CType(Text53, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text35_Sum.Init()
        CType(Text35, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
    End Sub

    ''' <summary>
    ''' Binds the Data1-level formatters once Data1 has finished rendering its rows.
    ''' </summary>
    Public Sub Data1__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        CType(Text64, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text64_GetValue_End))
        CType(Text52, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text52_GetValue_End))
        CType(Text53, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text53_GetValue_End))
        CType(Text35, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text35_GetValue_End))
    End Sub

    ''' <summary>
    ''' Called for each data row and feeds the same row into every level at once. A row therefore
    ''' counts toward its Data1, GroupHeader2, GroupHeader1 and GroupHeaderBand1 totals alike. Each
    ''' product is rounded to 2 decimals before it is added. Two rows of 1.004 each add 1.00 + 1.00
    ''' = 2.00, where summing first and rounding after would give 2.01.
    ''' </summary>
    Public Sub Data1__Rendering(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Top-level sums (Text77–Text80), reset only in GroupHeaderBand1__BeginRender.
        Text77_Sum.CalcItem(System.Math.Round(stoc.INTRARE * stoc.PRET1, 2))
        Text78_Sum.CalcItem(System.Math.Round(stoc.IESIRE * stoc.PRET2, 2))
        Text79_Sum.CalcItem(System.Math.Round(stoc.CANT * stoc.PRET2, 2))
        ' Subtracting INTRARE and adding back IESIRE turns CANT into the opening quantity, which
        ' is then valued at PRET1. With CANT 10, INTRARE 4 and IESIRE 3, the quantity is 9.
        Text80_Sum.CalcItem(System.Math.Round((stoc.CANT - stoc.INTRARE + stoc.IESIRE) * stoc.PRET1, 2))
        ' GroupHeader1 sums, in the same order of expressions as the top-level ones.
        Text48_Sum.CalcItem(System.Math.Round(stoc.INTRARE * stoc.PRET1, 2))
        Text49_Sum.CalcItem(System.Math.Round(stoc.IESIRE * stoc.PRET2, 2))
        Text33_Sum.CalcItem(System.Math.Round(stoc.CANT * stoc.PRET2, 2))
        Text62_Sum.CalcItem(System.Math.Round((stoc.CANT - stoc.INTRARE + stoc.IESIRE) * stoc.PRET1, 2))
        ' GroupHeader2 sums.
        Text50_Sum.CalcItem(System.Math.Round(stoc.INTRARE * stoc.PRET1, 2))
        Text51_Sum.CalcItem(System.Math.Round(stoc.IESIRE * stoc.PRET2, 2))
        Text34_Sum.CalcItem(System.Math.Round(stoc.CANT * stoc.PRET2, 2))
        Text63_Sum.CalcItem(System.Math.Round((stoc.CANT - stoc.INTRARE + stoc.IESIRE) * stoc.PRET1, 2))
        ' Data1-level sums. Here the (CANT − INTRARE + IESIRE) term comes first, but each sum
        ' still pairs with the text of the same number.
        Text64_Sum.CalcItem(System.Math.Round((stoc.CANT - stoc.INTRARE + stoc.IESIRE) * stoc.PRET1, 2))
        Text52_Sum.CalcItem(System.Math.Round(stoc.INTRARE * stoc.PRET1, 2))
        Text53_Sum.CalcItem(System.Math.Round(stoc.IESIRE * stoc.PRET2, 2))
        Text35_Sum.CalcItem(System.Math.Round(stoc.CANT * stoc.PRET2, 2))
    End Sub

    ''' <summary>
    ''' Runs when the report reaches its end, and binds Text44 to its end-of-render formatter, so
    ''' its text is filled in only after all data has rendered.
    ''' </summary>
    Public Sub Lista_stocWordsToEnd__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        CType(Text44, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text44_GetValue_End))
    End Sub
End Class
