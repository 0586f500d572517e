' Computes per-group and overall quantity and value totals for the report: each GetValue handler
' gives its text box a placeholder holding a Sum expression over the Data1 rows, and the matching
' GetValue_End function later turns the accumulated aggregate into formatted text. The BeginRender
' handlers on GroupHeader1, GroupHeader2 and Data1 reset their own set of seven aggregates and
' blank those boxes before rows are summed. The two group EndRender handlers then bind the
' GetValue_End delegates, so each box is filled in once its group finishes. The Conditions
' handlers read the shared field wVzTCant and, when it is zero, restyle and disable a quantity
' box. The three tiers reuse the same expressions and differ only in where their aggregates are
' reset.
Partial Public Class Lista_stoc
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Produces the final text of Text68 once its group is complete. It reads Text68_Sum, converts
    ''' it with ChangeType to Decimal, passes it through CheckExcelValue together with the sender,
    ''' and formats it with the box's own TextFormat. GroupHeader1__EndRender binds it, so it
    ''' reflects only the rows summed since the last GroupHeader1__BeginRender reset.
    ''' </summary>
    Public Function Text68_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim val As String = Text68.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text68_Sum.GetValue(), GetType(Decimal), True))))

        Return val
    End Function
    ''' <summary>
    ''' Conditional styling for Text71. Like the other Conditions handlers in this class, it acts
    ''' only when wVzTCant equals zero and leaves the component untouched otherwise.
    ''' </summary>
    Private Sub Text71_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If wVzTCant = 0 Then
            ' Each cast assumes the sender implements the matching Stimulsoft interface (text
            ' brush, brush, border) and derives from StiComponent; a sender lacking any of them
            ' throws InvalidCastException.
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            ' Setting Enabled to false is applied last and hides the box when wVzTCant is zero,
            ' whatever styles were set just above.
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = false
        End If
    End Sub
    ''' <summary>
    ''' Sets Text71's value to a placeholder carrying the quantity sum Sum(Data1, stoc.CANT);
    ''' Text71_GetValue_End later substitutes the real number.
    ''' </summary>
    Sub Text71__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(stoc.CANT))}"
        ' StoreToPrinted keeps this value with the printed component, so the text can be replaced
        ' once the group's total is known.
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Follows the same conversion path as Text68_GetValue_End, applied to Text71_Sum, the CANT
    ''' total of the current GroupHeader1 group.
    ''' </summary>
    Public Function Text71_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim val As String = Text71.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text71_Sum.GetValue(), GetType(Decimal), True))))

        Return val
    End Function
    ''' <summary>
    ''' Applies the same zero-wVzTCant rule as Text71_Conditions, here to the box that shows the
    ''' CANT-INTRARE+IESIRE total.
    ''' </summary>
    Private Sub Text75_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If wVzTCant = 0 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = false
        End If
    End Sub
    Sub Text75__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Per row the expression is CANT minus INTRARE plus IESIRE. For CANT 10, INTRARE 4 and
        ' IESIRE 1, a row contributes 7, and the box shows the sum of these across the group's
        ' rows.
        e.Value = "#%#{Sum(Data1,(stoc.CANT-stoc.INTRARE+stoc.IESIRE))}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Final text for Text75, taken from Text75_Sum, which GroupHeader1__BeginRender resets.
    ''' </summary>
    Public Function Text75_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim val As String = Text75.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text75_Sum.GetValue(), GetType(Decimal), True))))

        Return val
    End Function
    ''' <summary>
    ''' Static label shown before the value that Text17 produces.
    ''' </summary>
    Sub Text16__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL gestiune : "
    End Sub
    Sub Text17__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Converts stoc.DEN_GEST of the current row through the report's ToString helper with the
        ' sender, passing the same True flag as Text59.
        e.Value = Me.ToString(sender, stoc.DEN_GEST, True)
    End Sub
    Sub Text50__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Each row's INTRARE times PRET_I is rounded to two decimals before summing, so the total
        ' can differ from rounding the unrounded sum. Two rows of 1 × 0.125 each round to 0.12
        ' under Math.Round's default to-even midpoint rule, giving 0.24 rather than 0.25.
        e.Value = "#%#{Sum(Data1,(Math.Round((stoc.INTRARE)*(stoc.PRET_I),2)))}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Reads Text50_Sum, the GroupHeader2-level total of the rounded INTRARE×PRET_I values; the
    ''' box's TextFormat decides how many decimals are displayed.
    ''' </summary>
    Public Function Text50_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim val As String = Text50.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text50_Sum.GetValue(), GetType(Decimal), True))))

        Return val
    End Function
    Sub Text51__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Uses the same per-row rounding as Text50, but prices IESIRE with PRET_EA rather than
        ' PRET_I, so entry and exit values draw on different price columns.
        e.Value = "#%#{Sum(Data1,(Math.Round((stoc.IESIRE)*(stoc.PRET_EA),2)))}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Final text for Text51 from Text51_Sum, which GroupHeader2__BeginRender clears.
    ''' </summary>
    Public Function Text51_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim val As String = Text51.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text51_Sum.GetValue(), GetType(Decimal), True))))

        Return val
    End Function
    Sub Text59__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Shows stoc.ID_GEST of the current row, converted the same way as DEN_GEST in Text17.
        e.Value = Me.ToString(sender, stoc.ID_GEST, True)
    End Sub
    Sub Text66__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Prices the computed remaining quantity (CANT-INTRARE+IESIRE) at PRET_I and rounds per
        ' row. With a quantity of 7 and PRET_I of 2.5, a row adds 17.5.
        e.Value = "#%#{Sum(Data1,(Math.Round((stoc.CANT-stoc.INTRARE+stoc.IESIRE)*(stoc.PRET_I),2)))}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Final text for Text66 from Text66_Sum. Because each row was rounded first, the total equals
    ''' the sum of the two-decimal row values.
    ''' </summary>
    Public Function Text66_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim val As String = Text66.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text66_Sum.GetValue(), GetType(Decimal), True))))

        Return val
    End Function
    ''' <summary>
    ''' Hides Text60 when wVzTCant is zero, using the same steps as Text71_Conditions.
    ''' </summary>
    Private Sub Text60_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If wVzTCant = 0 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = false
        End If
    End Sub
    Sub Text60__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' A plain sum of INTRARE with no price or rounding, so this is a quantity total rather
        ' than a value total.
        e.Value = "#%#{Sum(Data1,(stoc.INTRARE))}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Final text for Text60 from Text60_Sum, covering the current GroupHeader2 group.
    ''' </summary>
    Public Function Text60_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim val As String = Text60.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text60_Sum.GetValue(), GetType(Decimal), True))))

        Return val
    End Function
    ''' <summary>
    ''' Zero-wVzTCant hiding rule for Text69, the IESIRE quantity total.
    ''' </summary>
    Private Sub Text69_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If wVzTCant = 0 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = false
        End If
    End Sub
    Sub Text69__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(stoc.IESIRE))}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Final text for Text69 from Text69_Sum.
    ''' </summary>
    Public Function Text69_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim val As String = Text69.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text69_Sum.GetValue(), GetType(Decimal), True))))

        Return val
    End Function
    ''' <summary>
    ''' Zero-wVzTCant hiding rule for Text72, the CANT total at GroupHeader2 level.
    ''' </summary>
    Private Sub Text72_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If wVzTCant = 0 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = false
        End If
    End Sub
    Sub Text72__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(stoc.CANT))}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Final text for Text72 from Text72_Sum.
    ''' </summary>
    Public Function Text72_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim val As String = Text72.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text72_Sum.GetValue(), GetType(Decimal), True))))

        Return val
    End Function
    ''' <summary>
    ''' Zero-wVzTCant hiding rule for Text76.
    ''' </summary>
    Private Sub Text76_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If wVzTCant = 0 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = false
        End If
    End Sub
    Sub Text76__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Uses the same remaining-quantity expression as Text75, but Text76's aggregate is reset
        ' at GroupHeader2, so it totals a GroupHeader2 group instead.
        e.Value = "#%#{Sum(Data1,(stoc.CANT-stoc.INTRARE+stoc.IESIRE))}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Final text for Text76 from Text76_Sum.
    ''' </summary>
    Public Function Text76_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim val As String = Text76.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text76_Sum.GetValue(), GetType(Decimal), True))))

        Return val
    End Function
    ''' <summary>
    ''' Static caption text; no data or aggregate is involved.
    ''' </summary>
    Sub Text56__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Director economic :"
    End Sub
    Sub Text52__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Same expression as Text50, but Text52_Sum is reset only in Data1__BeginRender, so this
        ' box accumulates over all of Data1 rather than over one group.
        e.Value = "#%#{Sum(Data1,(Math.Round((stoc.INTRARE)*(stoc.PRET_I),2)))}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Formats Text52_Sum through the same ChangeType, CheckExcelValue and TextFormat path as the
    ''' group-level functions.
    ''' </summary>
    Public Function Text52_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim val As String = Text52.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text52_Sum.GetValue(), GetType(Decimal), True))))

        Return val
    End Function
    Sub Text53__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Overall counterpart of Text51: IESIRE priced at PRET_EA and rounded per row, with an
        ' aggregate that only Data1__BeginRender resets.
        e.Value = "#%#{Sum(Data1,(Math.Round((stoc.IESIRE)*(stoc.PRET_EA),2)))}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text53_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim val As String = Text53.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text53_Sum.GetValue(), GetType(Decimal), True))))

        Return val
    End Function
    ''' <summary>
    ''' Caption for the row of overall totals.
    ''' </summary>
    Sub Text54__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL GENERAL"
    End Sub
    Sub Text55__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Gestionar :"
    End Sub
    Sub Text57__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Intocmit : "
    End Sub
    Sub Text67__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Overall counterpart of Text66, the remaining quantity priced at PRET_I with per-row
        ' rounding.
        e.Value = "#%#{Sum(Data1,(Math.Round((stoc.CANT-stoc.INTRARE+stoc.IESIRE)*(stoc.PRET_I),2)))}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text67_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim val As String = Text67.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text67_Sum.GetValue(), GetType(Decimal), True))))

        Return val
    End Function
    ''' <summary>
    ''' Hides Text63 when wVzTCant is zero; Text63 carries the overall INTRARE total.
    ''' </summary>
    Private Sub Text63_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If wVzTCant = 0 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = false
        End If
    End Sub
    ''' <summary>
    ''' Overall counterpart of Text60, a plain INTRARE quantity sum with no pricing.
    ''' </summary>
    Sub Text63__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(stoc.INTRARE))}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text63_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim val As String = Text63.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text63_Sum.GetValue(), GetType(Decimal), True))))

        Return val
    End Function
    ''' <summary>
    ''' Zero-wVzTCant hiding rule for Text70, the overall IESIRE total.
    ''' </summary>
    Private Sub Text70_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If wVzTCant = 0 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = false
        End If
    End Sub
    Sub Text70__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(stoc.IESIRE))}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text70_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim val As String = Text70.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text70_Sum.GetValue(), GetType(Decimal), True))))

        Return val
    End Function
    ''' <summary>
    ''' Zero-wVzTCant hiding rule for Text73, the overall CANT total.
    ''' </summary>
    Private Sub Text73_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If wVzTCant = 0 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = false
        End If
    End Sub
    Sub Text73__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(stoc.CANT))}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text73_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim val As String = Text73.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text73_Sum.GetValue(), GetType(Decimal), True))))

        Return val
    End Function
    ''' <summary>
    ''' Zero-wVzTCant hiding rule for Text74, the overall remaining-quantity total.
    ''' </summary>
    Private Sub Text74_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If wVzTCant = 0 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = false
        End If
    End Sub
    Sub Text74__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(stoc.CANT-stoc.INTRARE+stoc.IESIRE))}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Formats Text74_Sum. All seven overall-total functions follow the same ChangeType,
    ''' CheckExcelValue and TextFormat path as the group-level ones.
    ''' </summary>
    Public Function Text74_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim val As String = Text74.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text74_Sum.GetValue(), GetType(Decimal), True))))

        Return val
    End Function
    ''' <summary>
    ''' Runs when a GroupHeader1 group starts. Each of its seven aggregates is re-initialised and
    ''' its box's text blanked, so totals from the previous group do not carry over. For example, if
    ''' the first group sums CANT to 50, the next group starts again from zero rather than from 50.
    ''' </summary>
    Sub GroupHeader1__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text48_Sum.Init()
        ' Clearing TextValue removes text left from the previous group before the new total is
        ' substituted.
        Text48.TextValue = ""
        Text49_Sum.Init()
        Text49.TextValue = ""
        Text65_Sum.Init()
        Text65.TextValue = ""
        Text43_Sum.Init()
        Text43.TextValue = ""
        Text68_Sum.Init()
        Text68.TextValue = ""
        Text71_Sum.Init()
        Text71.TextValue = ""
        Text75_Sum.Init()
        Text75.TextValue = ""
    End Sub
    ''' <summary>
    ''' Runs when GroupHeader1 finishes rendering. SetText binds each box to its GetValue_End
    ''' delegate, so the final text is computed from the aggregate at that point. If the Init calls
    ''' in BeginRender were removed, these delegates would format totals spanning earlier groups.
    ''' </summary>
    Sub GroupHeader1__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text48.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text48_GetValue_End))
        Text49.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text49_GetValue_End))
        Text65.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text65_GetValue_End))
        Text43.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text43_GetValue_End))
        Text68.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text68_GetValue_End))
        Text71.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text71_GetValue_End))
        Text75.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text75_GetValue_End))
    End Sub
    ''' <summary>
    ''' GroupHeader2 counterpart of GroupHeader1__BeginRender, covering Text50, 51, 66, 60, 69, 72
    ''' and 76. Because these share expressions with the Data1-level boxes, this reset point is the
    ''' only thing that separates a group total from the overall total.
    ''' </summary>
    Sub GroupHeader2__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text50_Sum.Init()
        Text50.TextValue = ""
        Text51_Sum.Init()
        Text51.TextValue = ""
        Text66_Sum.Init()
        Text66.TextValue = ""
        Text60_Sum.Init()
        Text60.TextValue = ""
        Text69_Sum.Init()
        Text69.TextValue = ""
        Text72_Sum.Init()
        Text72.TextValue = ""
        Text76_Sum.Init()
        Text76.TextValue = ""
    End Sub
    ''' <summary>
    ''' Binds the seven GroupHeader2 boxes to their end-of-group delegates, in the same way as
    ''' GroupHeader1__EndRender.
    ''' </summary>
    Sub GroupHeader2__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text50.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text50_GetValue_End))
        Text51.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text51_GetValue_End))
        Text66.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text66_GetValue_End))
        Text60.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text60_GetValue_End))
        Text69.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text69_GetValue_End))
        Text72.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text72_GetValue_End))
        Text76.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text76_GetValue_End))
    End Sub
    ''' <summary>
    ''' Resets the seven overall-total aggregates (Text52, 53, 67, 63, 70, 73 and 74) when Data1
    ''' begins rendering, so each holds a sum over all rows of that render rather than over one
    ''' group.
    ''' </summary>
    Sub Data1__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text52_Sum.Init()
        Text52.TextValue = ""
        Text53_Sum.Init()
        Text53.TextValue = ""
        Text67_Sum.Init()
        Text67.TextValue = ""
        Text63_Sum.Init()
        Text63.TextValue = ""
        Text70_Sum.Init()
        Text70.TextValue = ""
        Text73_Sum.Init()
        Text73.TextValue = ""
        Text74_Sum.Init()
        Text74.TextValue = ""
    End Sub
End Class
