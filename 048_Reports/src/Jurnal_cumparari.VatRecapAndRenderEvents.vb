' Computes and labels running totals for a grouped report. Rows of wtbl feed nineteen accumulators
' that GroupHeaderBand1 resets, while wtrec rows passing the ACTIV filter feed four more, reset
' per TOT group and per PROC group. Each total runs the same cycle: the group header's BeginRender
' calls Init and blanks the text, a band Rendering event calls CalcItem once per row, and the
' header's EndRender binds the text to a _GetValue_End function that formats the final sum. The
' __GetValue handlers store a Sum placeholder on the printed copy so that text can be filled
' later. Condition handlers hide labels when INVISBT is 1, and report-level BeginRender and
' EndRender recolour two shapes and may drop the last page.
Imports System
Imports System.Drawing
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components

Partial Public Class Jurnal_cumparari
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Runs through the delegate set in GroupHeaderBand1__EndRender, so it sees the sum for the
    ''' whole group, not a partial one. It reads Text91_Sum, converts it to Decimal with
    ''' StiReport.ChangeType, passes it through CheckExcelValue with the sender, and formats it with
    ''' Text91's own TextFormat. Every _GetValue_End function in the file follows this shape.
    ''' </summary>
    Function Text91_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim __retVal As String = Text91.TextFormat.Format(CheckExcelValue(sender, CType(StiReport.ChangeType(Text91_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return __retVal
    End Function


    ''' <summary>
    ''' Gives a placeholder expression rather than a number, and StoreToPrinted keeps it on the
    ''' printed component so the EndRender-bound function can supply the real total later. The
    ''' expression matches what Data1__Rendering feeds into Text115_Sum: BEX for every row, whatever
    ''' TIP is.
    ''' </summary>
    Sub Text115__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.BEX)}"
        e.StoreToPrinted = true
    End Sub

    Function Text115_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim __retVal As String = Text115.TextFormat.Format(CheckExcelValue(sender, CType(StiReport.ChangeType(Text115_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return __retVal
    End Function


    ''' <summary>
    ''' Like BEX, AC_TARA_SCUT is summed for all rows with no TIP check, matching the unconditional
    ''' CalcItem in Data1__Rendering.
    ''' </summary>
    Sub Text113__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.AC_TARA_SCUT)}"
        e.StoreToPrinted = true
    End Sub

    Function Text113_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim __retVal As String = Text113.TextFormat.Format(CheckExcelValue(sender, CType(StiReport.ChangeType(Text113_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return __retVal
    End Function


    ''' <summary>
    ''' Only TIP = 0 rows count here. For example, a row with TIP 1 and INTRACOM_BN_B 50 adds 0, and
    ''' the same row with TIP 0 adds 50.
    ''' </summary>
    Sub Text117__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,iif(wtbl.TIP=0,wtbl.INTRACOM_BN_B,0))}"
        e.StoreToPrinted = true
    End Sub

    Function Text117_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim __retVal As String = Text117.TextFormat.Format(CheckExcelValue(sender, CType(StiReport.ChangeType(Text117_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return __retVal
    End Function


    ''' <summary>
    ''' Group key is TOT. Each new TOT value opens a group whose BeginRender resets Text129 and
    ''' Text124.
    ''' </summary>
    Sub GroupHeaderBand2__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        e.Value = wtrec.TOT
    End Sub

    ''' <summary>
    ''' Group key is PROC, so Text127 and Text128 restart for each PROC value inside a TOT group.
    ''' </summary>
    Sub GroupHeaderBand3__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        e.Value = wtrec.PROC
    End Sub

    ''' <summary>
    ''' Rows with ACTIV other than 1 are filtered out and never rendered, so they add nothing to the
    ''' four DataBand1 totals.
    ''' </summary>
    Sub DataBand1__GetFilter(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiFilterEventArgs)
        e.Value = (wtrec.ACTIV = 1)
    End Sub

    Sub Text177__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtrec.EXPL, True)
    End Sub

    ''' <summary>
    ''' When INVISBT is 1 this label gets red text, a transparent fill, Arial 8 and no border, and
    ''' is then switched off. When INVISBT is anything else, the designed look is kept.
    ''' </summary>
    Private Sub Text178_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If (wtrec.INVISBT = 1) Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(System.Drawing.Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            ' Disabling comes after the styling, so the component is turned off for this row even
            ' though its style was changed.
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Sub Text178__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Baza :"
    End Sub

    ''' <summary>
    ''' Formats the row's BAZA the same way the totals are formatted: CheckExcelValue first, then
    ''' this component's TextFormat.
    ''' </summary>
    Sub Text179__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text179.TextFormat.Format(CheckExcelValue(sender, wtrec.BAZA))
    End Sub

    ''' <summary>
    ''' Uses the same INVISBT rule as Text178, so the "Tva :" label and its value hide together with
    ''' the base label.
    ''' </summary>
    Private Sub Text175_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If (wtrec.INVISBT = 1) Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(System.Drawing.Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Sub Text175__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Tva :"
    End Sub

    ''' <summary>
    ''' Hides the TVA amount under the same INVISBT = 1 rule as its labels.
    ''' </summary>
    Private Sub Text158_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If (wtrec.INVISBT = 1) Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(System.Drawing.Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Sub Text158__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text158.TextFormat.Format(CheckExcelValue(sender, wtrec.TVA))
    End Sub

    ''' <summary>
    ''' When the report's Line counter is 1, the PROC group footer gets no fill and no border and is
    ''' switched off.
    ''' </summary>
    Private Sub GroupFooterBand3_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If (Me.Line = 1) Then
            CType(sender, IStiBrush).Brush = New StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Sub Text126__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Builds the caption from EXPLTOT and PROC. For example, EXPLTOT "X" and PROC 19 give
        ' "TOTAL X 19%:".
        e.Value = "TOTAL " + ToString(sender, wtrec.EXPLTOT, True) + " " + ToString(sender, wtrec.PROC, True) + "%:"
    End Sub

    Sub Text127__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Both Text127 and Text124 sum TVA. Text127 is reset per PROC group and Text124 per TOT
        ' group, so the same rows give different subtotals.
        e.Value = "#%#{Sum(DataBand1,(wtrec.TVA))}" 
        e.StoreToPrinted = true
    End Sub

    Function Text127_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim __retVal As String = Text127.TextFormat.Format(CheckExcelValue(sender, CType(StiReport.ChangeType(Text127_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return __retVal
    End Function


    Sub Text128__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' BAZA subtotal for the PROC group, reset in GroupHeaderBand3__BeginRender.
        e.Value = "#%#{Sum(DataBand1,(wtrec.BAZA))}"
        e.StoreToPrinted = true
    End Sub

    Function Text128_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim __retVal As String = Text128.TextFormat.Format(CheckExcelValue(sender, CType(StiReport.ChangeType(Text128_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return __retVal
    End Function


    Sub Text125__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Same caption as Text126 but without the percentage part.
        e.Value = "TOTAL " + ToString(sender, wtrec.EXPLTOT, True) + ":"
    End Sub

    Sub Text129__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' BAZA subtotal for the TOT group, reset in GroupHeaderBand2__BeginRender.
        e.Value = "#%#{Sum(DataBand1,(wtrec.BAZA))}"
        e.StoreToPrinted = true
    End Sub

    Function Text129_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim __retVal As String = Text129.TextFormat.Format(CheckExcelValue(sender, CType(StiReport.ChangeType(Text129_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return __retVal
    End Function


    Sub Text124__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(DataBand1,(wtrec.TVA))}"
        e.StoreToPrinted = true
    End Sub

    Function Text124_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim __retVal As String = Text124.TextFormat.Format(CheckExcelValue(sender, CType(StiReport.ChangeType(Text124_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return __retVal
    End Function


    ''' <summary>
    ''' Text154, Text155 and Text156 show wSemnat1, wSemnat2 and wSemnat3 through the report's
    ''' ToString helper.
    ''' </summary>
    Sub Text154__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wSemnat1, True)
    End Sub

    Sub Text155__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wSemnat2, True)
    End Sub

    Sub Text156__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wSemnat3, True)
    End Sub

    Sub Jurnal_cumparari_BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Only when wBlWh is 1 are both shapes filled gray. Otherwise they keep their designed
        ' brushes.
        If (wBlWh = 1) Then

            Shape1.Brush = New StiSolidBrush(Color.Gray)
            Shape2.Brush = New StiSolidBrush(Color.Gray)
        End If
    End Sub

    Sub Jurnal_cumparari_EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Reads the last rendered page, so at least one page must exist by the time rendering
        ' ends.
        Dim __page As StiPage = RenderedPages.Items(RenderedPages.Count - 1)
        ' A final page holding exactly four components is removed from the output. Pages with any
        ' other count are kept.
        If (CType(__page, StiContainer).GetComponents().Count = 4) Then
            RenderedPages.RemoveAt(RenderedPages.Count - 1)
        End If
    End Sub

    ''' <summary>
    ''' Runs at the start of each GroupHeaderBand1 group. Init clears every accumulator and the text
    ''' is blanked so no value carries over from the previous group. A new total needs entries here,
    ''' in Data1__Rendering and in GroupHeaderBand1__EndRender.
    ''' </summary>
    Sub GroupHeaderBand1__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text116_Sum.Init()
        CType(Text116, StiSimpleText).TextValue = ""
        Text44_Sum.Init()
        CType(Text44, StiSimpleText).TextValue = ""
        Text52_Sum.Init()
        CType(Text52, StiSimpleText).TextValue = ""
        Text85_Sum.Init()
        CType(Text85, StiSimpleText).TextValue = ""
        Text87_Sum.Init()
        CType(Text87, StiSimpleText).TextValue = ""
        Text118_Sum.Init()
        CType(Text118, StiSimpleText).TextValue = ""
        Text122_Sum.Init()
        CType(Text122, StiSimpleText).TextValue = ""
        Text123_Sum.Init()
        CType(Text123, StiSimpleText).TextValue = ""
        Text112_Sum.Init()
        CType(Text112, StiSimpleText).TextValue = ""
        Text114_Sum.Init()
        CType(Text114, StiSimpleText).TextValue = ""
        Text42_Sum.Init()
        CType(Text42, StiSimpleText).TextValue = ""
        Text48_Sum.Init()
        CType(Text48, StiSimpleText).TextValue = ""
        Text83_Sum.Init()
        CType(Text83, StiSimpleText).TextValue = ""
        Text86_Sum.Init()
        CType(Text86, StiSimpleText).TextValue = ""
        Text89_Sum.Init()
        CType(Text89, StiSimpleText).TextValue = ""
        Text91_Sum.Init()
        CType(Text91, StiSimpleText).TextValue = ""
        Text115_Sum.Init()
        CType(Text115, StiSimpleText).TextValue = ""
        Text113_Sum.Init()
        CType(Text113, StiSimpleText).TextValue = ""
        Text117_Sum.Init()
        CType(Text117, StiSimpleText).TextValue = ""
    End Sub

    ''' <summary>
    ''' Runs once the group has been rendered. Each SetText binds its component to the matching
    ''' _GetValue_End function, which formats the sum that Data1__Rendering gathered since the last
    ''' Init.
    ''' </summary>
    Sub GroupHeaderBand1__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        CType(Text116, StiSimpleText).SetText(New StiGetValue(AddressOf Text116_GetValue_End))
        CType(Text44, StiSimpleText).SetText(New StiGetValue(AddressOf Text44_GetValue_End))
        CType(Text52, StiSimpleText).SetText(New StiGetValue(AddressOf Text52_GetValue_End))
        CType(Text85, StiSimpleText).SetText(New StiGetValue(AddressOf Text85_GetValue_End))
        CType(Text87, StiSimpleText).SetText(New StiGetValue(AddressOf Text87_GetValue_End))
        CType(Text118, StiSimpleText).SetText(New StiGetValue(AddressOf Text118_GetValue_End))
        CType(Text122, StiSimpleText).SetText(New StiGetValue(AddressOf Text122_GetValue_End))
        CType(Text123, StiSimpleText).SetText(New StiGetValue(AddressOf Text123_GetValue_End))
        CType(Text112, StiSimpleText).SetText(New StiGetValue(AddressOf Text112_GetValue_End))
        CType(Text114, StiSimpleText).SetText(New StiGetValue(AddressOf Text114_GetValue_End))
        CType(Text42, StiSimpleText).SetText(New StiGetValue(AddressOf Text42_GetValue_End))
        CType(Text48, StiSimpleText).SetText(New StiGetValue(AddressOf Text48_GetValue_End))
        CType(Text83, StiSimpleText).SetText(New StiGetValue(AddressOf Text83_GetValue_End))
        CType(Text86, StiSimpleText).SetText(New StiGetValue(AddressOf Text86_GetValue_End))
        CType(Text89, StiSimpleText).SetText(New StiGetValue(AddressOf Text89_GetValue_End))
        CType(Text91, StiSimpleText).SetText(New StiGetValue(AddressOf Text91_GetValue_End))
        CType(Text115, StiSimpleText).SetText(New StiGetValue(AddressOf Text115_GetValue_End))
        CType(Text113, StiSimpleText).SetText(New StiGetValue(AddressOf Text113_GetValue_End))
        CType(Text117, StiSimpleText).SetText(New StiGetValue(AddressOf Text117_GetValue_End))
    End Sub

    ''' <summary>
    ''' Resets the PROC-level TVA and BAZA totals at the start of each PROC group.
    ''' </summary>
    Sub GroupHeaderBand3__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text127_Sum.Init()
        CType(Text127, StiSimpleText).TextValue = ""
        Text128_Sum.Init()
        CType(Text128, StiSimpleText).TextValue = ""
    End Sub

    ''' <summary>
    ''' Binds the PROC-level totals to their formatting functions when the PROC group ends.
    ''' </summary>
    Sub GroupHeaderBand3__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        CType(Text127, StiSimpleText).SetText(New StiGetValue(AddressOf Text127_GetValue_End))
        CType(Text128, StiSimpleText).SetText(New StiGetValue(AddressOf Text128_GetValue_End))
    End Sub

    ''' <summary>
    ''' Resets the TOT-level BAZA and TVA totals at the start of each TOT group.
    ''' </summary>
    Sub GroupHeaderBand2__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text129_Sum.Init()
        CType(Text129, StiSimpleText).TextValue = ""
        Text124_Sum.Init()
        CType(Text124, StiSimpleText).TextValue = ""
    End Sub

    ''' <summary>
    ''' Binds the TOT-level totals to their formatting functions when the TOT group ends.
    ''' </summary>
    Sub GroupHeaderBand2__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        CType(Text129, StiSimpleText).SetText(New StiGetValue(AddressOf Text129_GetValue_End))
        CType(Text124, StiSimpleText).SetText(New StiGetValue(AddressOf Text124_GetValue_End))
    End Sub

    ''' <summary>
    ''' Called once per rendered wtbl row, adding that row to every GroupHeaderBand1 accumulator.
    ''' TEX, SUMPI, BEX and AC_TARA_SCUT always count. The other fields count only when TIP is 0,
    ''' and a literal 0.0D is added otherwise.
    ''' </summary>
    Sub Data1__Rendering(ByVal sender As Object, ByVal e As System.EventArgs)
        Text116_Sum.CalcItem(wtbl.TEX)
        ' For example, AC_TARA_T 100 with TIP 0 adds 100 to Text44_Sum, and with TIP 2 it adds 0.
        Text44_Sum.CalcItem(IIF(wtbl.TIP = 0, wtbl.AC_TARA_T, 0.0D))
        Text52_Sum.CalcItem(IIF(wtbl.TIP = 0, wtbl.AC_IM_T, 0.0D))
        Text85_Sum.CalcItem(IIF(wtbl.TIP = 0, wtbl.TXINV1_T, 0.0D))
        Text87_Sum.CalcItem(IIF(wtbl.TIP = 0, wtbl.TXINV2_T, 0.0D))
        Text118_Sum.CalcItem(IIF(wtbl.TIP = 0, wtbl.INTRACOM_BN_T, 0.0D))
        Text122_Sum.CalcItem(IIF(wtbl.TIP = 0, wtbl.INTRACOM_SV_T, 0.0D))
        Text123_Sum.CalcItem(IIF(wtbl.TIP = 0, wtbl.INTRACOM_NEIMP, 0.0D))
        Text112_Sum.CalcItem(IIF(wtbl.TIP = 0, wtbl.SUMA, 0.0D))
        Text114_Sum.CalcItem(wtbl.SUMPI)
        Text42_Sum.CalcItem(IIF(wtbl.TIP = 0, wtbl.AC_TARA_B, 0.0D))
        Text48_Sum.CalcItem(IIF(wtbl.TIP = 0, wtbl.AC_IM_B, 0.0D))
        Text83_Sum.CalcItem(IIF(wtbl.TIP = 0, wtbl.TXINV1_B, 0.0D))
        Text86_Sum.CalcItem(IIF(wtbl.TIP = 0, wtbl.TXINV2_B, 0.0D))
        Text89_Sum.CalcItem(IIF(wtbl.TIP = 0, wtbl.INTRACOM_SCUT, 0.0D))
        Text91_Sum.CalcItem(IIF(wtbl.TIP = 0, wtbl.INTRACOM_SV_B, 0.0D))
        Text115_Sum.CalcItem(wtbl.BEX)
        Text113_Sum.CalcItem(wtbl.AC_TARA_SCUT)
        Text117_Sum.CalcItem(IIF(wtbl.TIP = 0, wtbl.INTRACOM_BN_B, 0.0D))
    End Sub

    ''' <summary>
    ''' Each row that passes the ACTIV filter feeds both levels at once. TVA goes to Text127 (PROC)
    ''' and Text124 (TOT), and BAZA goes to Text128 (PROC) and Text129 (TOT).
    ''' </summary>
    Sub DataBand1__Rendering(ByVal sender As Object, ByVal e As System.EventArgs)
        Text127_Sum.CalcItem(wtrec.TVA)
        Text128_Sum.CalcItem(wtrec.BAZA)
        Text129_Sum.CalcItem(wtrec.BAZA)
        Text124_Sum.CalcItem(wtrec.TVA)
    End Sub

    ''' <summary>
    ''' Text50 gets its final text through Text50_GetValue_End only when this component finishes
    ''' rendering.
    ''' </summary>
    Sub Jurnal_cumparariWordsToEnd__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        CType(Text50, StiSimpleText).SetText(New StiGetValue(AddressOf Text50_GetValue_End))
    End Sub

End Class
