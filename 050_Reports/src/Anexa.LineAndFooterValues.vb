' Supplies the text of report boxes when the Stimulsoft report raises their GetValue events: a
' line number followed by a dot, line price, VAT, unit and amount from wBC, a materials total from
' wDE, and two fixed labels. Numbers pass through CheckExcelValue, then the box's own TextFormat.
' When AnexaWordsToEnd finishes rendering, Text50 is switched to another value handler.
Partial Public Class Anexa
    Inherits Stimulsoft.Report.StiReport

    Public Sub Text61__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.Line, True) & "."
    End Sub
    Public Sub Text38__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text38.TextFormat.Format(Me.CheckExcelValue(sender, wBC.PRET_EA))
    End Sub
    Public Sub Text40__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Line value is rounded to 4 places before the VAT rate is applied, then rounded to 2.
        ' Math.Round defaults to banker's rounding, so price 10.5, quantity 3 and rate 19 give
        ' 31.5, then 5.985, which becomes 5.98.
        e.Value = Text40.TextFormat.Format(Me.CheckExcelValue(sender, Math.Round((Math.Round((wBC.PRET_EA * wBC.CANTITATE), 4) * wBC.P_TVA_I) / 100D, 2)))
    End Sub
    Public Sub Text3__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text3.TextFormat.Format(Me.CheckExcelValue(sender, wBC.UM))
    End Sub
    Public Sub Text24__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text24.TextFormat.Format(Me.CheckExcelValue(sender, Math.Round((wBC.CANTITATE * wBC.PRET_EA), 2)))
    End Sub
    Public Sub Text16__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text16.TextFormat.Format(Me.CheckExcelValue(sender, wDE.TMATFT))
    End Sub
    Public Sub Text48__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Total Materiale fara TVA"
    End Sub
    Public Sub Text49__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Semnatura si stampila"
    End Sub
    Public Sub AnexaWordsToEnd__EndRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Only Text50 renders after this point, so it takes its value from Text50_GetValue_End.
        Me.Text50.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text50_GetValue_End))
    End Sub

End Class
