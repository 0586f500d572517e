' Supplies the text, colouring and visibility callbacks for a Stimulsoft cash-register report's
' group totals, balance lines and signature blocks, plus render events that control page breaks
' and drop a near-empty last page. Group totals Text34 and Text36 are built in three steps.
' GroupHeader2 begin-render resets their aggregators and blanks the text. Rendering adds each
' row's SUMA to one of the two sums according to TIP_SUMA. End-render installs delegates that
' format the finished sums. Text32 and Text50 use the same deferred-text pattern, so they print
' values known only once rendering ends. Summary bands and page breaks are switched by the report
' fields var_NewPageGrp, var_zi and wisRegCasa.
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report.Dictionary
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report
Imports System.Drawing



Partial Public Class Registru_casa_extrase
    Inherits Stimulsoft.Report.StiReport

    Public Sub Text29__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.wtbl.NR_ACT, True)
    End Sub

    Public Sub Text33__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Total act"
    End Sub

    Public Sub Text34__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The "#%#{...}" string is only a placeholder kept in the printed component through
        ' StoreToPrinted. Its real text comes later from Text34_GetValue_End. For example, rows
        ' with TIP_SUMA 1, 0, 1 and SUMA 100, 40, 25 end as 125 here and 40 in Text36.
        e.Value = "#%#{Sum(iif(wtbl.TIP_SUMA=1,wtbl.SUMA,0))}"
        e.StoreToPrinted = true
    End Sub

    Function Text34_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result_Text34_GetValue_End As String = Nothing
        ' Reads the finished aggregate from Text34_Sum, converts it to Decimal with ChangeType,
        ' passes it through CheckExcelValue and applies the component's TextFormat. It runs only
        ' after GroupHeader2 end-render has attached it, so the sum covers the whole group.
        result_Text34_GetValue_End = Text34.TextFormat.Format(Me.CheckExcelValue(sender, CType(Stimulsoft.Report.StiReport.ChangeType(Text34_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return result_Text34_GetValue_End
    End Function

    Public Sub Text36__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(iif(wtbl.TIP_SUMA=0,wtbl.SUMA,0))}"
        e.StoreToPrinted = true
    End Sub

    Function Text36_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result_Text36_GetValue_End As String = Nothing
        ' Same as Text34_GetValue_End, but for the Text36_Sum aggregate, which collects rows with
        ' TIP_SUMA 0.
        result_Text36_GetValue_End = Text36.TextFormat.Format(Me.CheckExcelValue(sender, CType(Stimulsoft.Report.StiReport.ChangeType(Text36_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return result_Text36_GetValue_End
    End Function

    Public Sub Text23__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The totals var_totI and var_totP are report fields formatted with each box's own
        ' TextFormat. They are not accumulated in this file.
        e.Value = Text23.TextFormat.Format(Me.CheckExcelValue(sender, Me.var_totI))
    End Sub

    Public Sub Text24__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text24.TextFormat.Format(Me.CheckExcelValue(sender, Me.var_totP))
    End Sub

    Public Sub Text20__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Sold :"
    End Sub

    Public Sub Text21__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text21.TextFormat.Format(Me.CheckExcelValue(sender, Me.wtbl.DATA))
    End Sub

    Private Sub Text22_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        ' A negative balance gets red text on a transparent background in Arial 8, with permission
        ' mask 255 passed to ApplyFont. A zero or positive balance keeps the component's
        ' design-time look.
        If Me.wSoldTot < 0 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!), CType(255, Stimulsoft.Report.Components.StiConditionPermissions))
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = True
        End If
    End Sub

    Public Sub Text22__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text22.TextFormat.Format(Me.CheckExcelValue(sender, Me.wSoldTot))
    End Sub

    Private Sub Panel6_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        ' With var_NewPageGrp 0 the panel is disabled, so it does not appear in the output.
        If Me.var_NewPageGrp = 0 Then
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text61__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The trailing CR LF ends the caption line, so whatever follows in the box starts on a new
        ' line.
        e.Value = "Compartiment financiar contabil :" + System.Convert.ToChar(13) + System.Convert.ToChar(10)
    End Sub

    Public Sub Text62__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Casier :"
    End Sub

    Public Sub Text65__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The signature boxes print the wSemnat1 to wSemnat3 fields through the report's ToString
        ' helper. The same fields are repeated in the second summary band.
        e.Value = Me.ToString(sender, Me.wSemnat2, True)
    End Sub

    Public Sub Text68__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.wSemnat3, True)
    End Sub

    Public Sub Text64__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.wSemnat1, True)
    End Sub

    Public Sub GroupFooter1_AfterPrint(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' In new-page mode every group footer forces a page break after it prints. Both summary
        ' bands are suppressed in that mode.
        If Me.var_NewPageGrp = 1 Then
            Me.Engine.NewPage()
        End If
    End Sub

    Private Sub ReportSummary1_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        ' ReportSummary1 shows only when var_zi equals 99 and var_NewPageGrp is not 1. For
        ' example, var_zi 5 or var_NewPageGrp 1 hides it.
        If Me.var_zi <> 99 Or Me.var_NewPageGrp = 1 Then
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text66__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text66.TextFormat.Format(Me.CheckExcelValue(sender, Me.var_totP_T))
    End Sub

    Public Sub Text31__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Sold luna"
    End Sub

    Private Sub Text32_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Uses the same rule as Text22_Conditions. The red styling depends on the sign of
        ' wSoldTot, not on the text being shown.
        If Me.wSoldTot < 0 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!), CType(255, Stimulsoft.Report.Components.StiConditionPermissions))
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = True
        End If
    End Sub

    Public Sub Text32__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' This is a placeholder stored in the printed page. Text32_GetValue_End supplies the real
        ' text once ProcessAtEnd end-render has run.
        e.Value = "#%#{wSoldTot}"
        e.StoreToPrinted = true
    End Sub

    Function Text32_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result_Text32_GetValue_End As String = Nothing
        ' Because this runs after rendering finishes, it formats the final value of wSoldTot
        ' rather than its value when the box was first laid out.
        result_Text32_GetValue_End = Text32.TextFormat.Format(Me.CheckExcelValue(sender, Me.wSoldTot))
        Return result_Text32_GetValue_End
    End Function

    Public Sub Text67__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text67.TextFormat.Format(Me.CheckExcelValue(sender, Me.var_totI_T))
    End Sub

    Private Sub ReportSummary2_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        ' ReportSummary2 is hidden when wisRegCasa is 0 or when new-page mode is on.
        If Me.wisRegCasa = 0 Or Me.var_NewPageGrp = 1 Then
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text56__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Compartiment financiar contabil :" + System.Convert.ToChar(13) + System.Convert.ToChar(10)
    End Sub

    Public Sub Text55__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Casier :"
    End Sub

    Public Sub Text154__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.wSemnat1, True)
    End Sub

    Public Sub Text155__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.wSemnat2, True)
    End Sub

    Public Sub Text63__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.wSemnat3, True)
    End Sub

    Public Sub Registru_casa_extrase_EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Inspects the last rendered page. If it holds exactly two components, that page is
        ' removed from RenderedPages once rendering is done.
        Dim page As Stimulsoft.Report.Components.StiPage = Me.RenderedPages.Items(Me.RenderedPages.Count - 1)
        If page.GetComponents().Count = 2 Then
            Me.RenderedPages.RemoveAt(Me.RenderedPages.Count - 1)
        End If
    End Sub

    Public Sub GroupHeader2__BeginRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Resets both aggregators at the start of each group so sums do not carry over from the
        ' previous group. Blanking TextValue clears any earlier text.
        Me.Text34_Sum.Init()
        CType(Me.Text34, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Me.Text36_Sum.Init()
        CType(Me.Text36, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
    End Sub

    Public Sub GroupHeader2__EndRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Swaps the placeholder text for delegates that are evaluated after the group's rows have
        ' been aggregated. This gives the final per-group sums.
        CType(Me.Text34, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Me.Text34_GetValue_End))
        CType(Me.Text36, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Me.Text36_GetValue_End))
    End Sub

    Public Sub GroupHeader2__Rendering(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Each row adds its SUMA to exactly one aggregator and 0 to the other. TIP_SUMA 1 goes to
        ' Text34 and TIP_SUMA 0 to Text36, while any other TIP_SUMA adds 0 to both.
        Me.Text34_Sum.CalcItem(Me.IIF((Me.wtbl.TIP_SUMA = 1), Me.wtbl.SUMA, 0D))
        Me.Text36_Sum.CalcItem(Me.IIF((Me.wtbl.TIP_SUMA = 0), Me.wtbl.SUMA, 0D))
    End Sub


    Public Sub ProcessAtEnd__EndRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Attaches the deferred getter to Text32 so the balance box shows wSoldTot as it stands at
        ' the end of rendering.
        CType(Me.Text32, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Me.Text32_GetValue_End))
    End Sub

    Public Sub Registru_casa_extraseWordsToEnd__EndRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Applies the same deferred-text pattern to Text50, using its getter Text50_GetValue_End.
        CType(Me.Text50, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Me.Text50_GetValue_End))
    End Sub

End Class
