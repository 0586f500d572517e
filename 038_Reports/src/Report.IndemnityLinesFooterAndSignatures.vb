' Supplies the text for a block of indemnity lines, a page footer and two signature blocks in a
' Stimulsoft report. Each indemnity line pairs fixed label and " lei" components with a value
' taken from a field of wtbl. That value is passed through CheckExcelValue and then through the
' owning component's TextFormat. The value components Text67, Text71, Text77 and Text86 also have
' a Conditions handler that restyles and disables them when wVis is False. The footer Text44 first
' gets a placeholder expression, and ReportWordsToEnd__EndRender later switches it to
' Text44_GetValue_End, while the signature names come from vDrG and vDrE.
Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

    Public Sub Text65__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "- J4"
    End Sub

    Public Sub Text66__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = " lei"
    End Sub

    Private Sub Text67_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Runs only when wVis is False; when it is True the handler changes nothing, so the
        ' component keeps its designed look and stays enabled.
        If Not (wVis) Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = CType((Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides)
            ' Disabling comes last, after the red text, transparent fill, Arial 8 font and removed
            ' borders are set, so a component with wVis False ends up styled but switched off for
            ' rendering.
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text67__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The raw field wtbl.FN_G4 goes through CheckExcelValue first, with the sender passed
        ' along, and the result is formatted by Text67's own TextFormat, so a number format
        ' changed on the component in the designer changes this output without code changes.
        e.Value = Text67.TextFormat.Format(CheckExcelValue(sender, wtbl.FN_G4))
    End Sub

    Public Sub Text68__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "reprezentand indemnizatii pentru ingrijirea copilului bolnav,din care:"
    End Sub

    Public Sub Text69__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "- J5"
    End Sub

    Public Sub Text70__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = " lei"
    End Sub

    Private Sub Text71_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Same rule as Text67_Conditions: when wVis is False, Text71 gets the red, transparent,
        ' Arial 8, borderless style and is then disabled.
        If Not (wVis) Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = CType((Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text71__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Same check-then-format path as Text67, reading field FN_G5 and using Text71's
        ' TextFormat.
        e.Value = Text71.TextFormat.Format(CheckExcelValue(sender, wtbl.FN_G5))
    End Sub

    Public Sub Text72__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "reprezentand indemnizatii de risc maternal"
    End Sub

    Public Sub Text75__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "- J4-1"
    End Sub

    Public Sub Text76__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = " lei"
    End Sub

    Private Sub Text77_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Repeats the wVis rule for Text77; the four Conditions handlers are identical, so a
        ' change to the hidden-state style has to be made in each of them.
        If Not (wVis) Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = CType((Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text77__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Reads FN_G41 through the same check-then-format path as the other value components,
        ' formatted by Text77's TextFormat.
        e.Value = Text77.TextFormat.Format(CheckExcelValue(sender, wtbl.FN_G41))
    End Sub

    Public Sub Text78__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "lei, reprezentand indemn.pt.supravegherea si ingrijirea copilului pentru care s-a dispus masura carantinei sau a izolarii"
    End Sub

    Public Sub Text79__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "- J6"
    End Sub

    Public Sub Text80__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = " lei"
    End Sub

    Public Sub Text81__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "reprezentand indemnizatii pentru ingrijirea pacientului cu afectiuni oncologice"
    End Sub

    Private Sub Text86_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Same wVis rule again, here for Text86.
        If Not (wVis) Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = CType((Stimulsoft.Base.Drawing.StiBorderSides.None), Stimulsoft.Base.Drawing.StiBorderSides)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text86__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Reads FN_G6 through CheckExcelValue and formats it with Text86's TextFormat.
        e.Value = Text86.TextFormat.Format(CheckExcelValue(sender, wtbl.FN_G6))
    End Sub

    Public Sub Text44__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The #%# prefix together with StoreToPrinted keeps this expression text on the printed
        ' component instead of producing final page numbers now; the finished text comes from
        ' Text44_GetValue_End once ReportWordsToEnd__EndRender has installed it.
        e.Value = "#%#pagina {PageNumber} din {TotalPageCount}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text44_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        ' Built from PageNumber and TotalPageCount after rendering ends, so on page two of a
        ' three-page report the footer reads "pagina 2 din 3"; both numbers go through the
        ' report's ToString with the sender.
        Dim value As String = "pagina " + ToString(sender, PageNumber, True) + " din " + ToString(sender, TotalPageCount, True)
        Return value
    End Function

    Public Sub Text45__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "(c) Northwind Systems   www.northwind-systems.example" + vbNewLine
    End Sub

    Public Sub Text1__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "   Director,(Administrator)"
    End Sub

    Public Sub Text8__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "             Director Economic,"
    End Sub

    Public Sub Text73__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The signature name is the variable vDrG converted by the report's ToString with the
        ' sender; Text74 does the same for vDrE.
        e.Value = ToString(sender, vDrG, True)
    End Sub

    Public Sub Text74__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vDrE, True)
    End Sub

    Public Sub ReportWordsToEnd__EndRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This handler is the only place in the class that connects Text44_GetValue_End to Text44,
        ' replacing the getter set by Text44__GetValue once rendering has finished.
        CType(Text44, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text44_GetValue_End))
    End Sub

End Class
