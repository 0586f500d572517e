' Supplies footer and summary text for a Stimulsoft report and adjusts its final page layout.
' GetValue handlers give the engine each component's text: a fixed label, the wSemnat fields, or
' totals passed through CheckExcelValue and then the component's TextFormat. When var_NewPageGrp
' is 1, every group footer forces a page break and both report summaries are hidden. After
' rendering, a nearly empty last page is dropped and Text50 is bound to another value method.
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports System.Drawing
Imports System.Windows.Forms
Partial Public Class Registru_casa_extrase
    Inherits Stimulsoft.Report.StiReport

    Public Sub Text64__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The sender and the True flag go straight to the report's ToString; Text154 reads the
        ' same wSemnat1 field.
        e.Value = Me.ToString(sender, CType(Me.wSemnat1, Object), True)
    End Sub

    Public Sub GroupFooter1_AfterPrint(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.var_NewPageGrp = 1 Then
            ' Runs after each group footer prints, so with the flag at 1 every group ends with a
            ' page break.
            Me.Engine.NewPage()
        End If
    End Sub

    Private Sub ReportSummary1_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.var_NewPageGrp = 1 Then
            ' Only the value 1 hides the summary; any other value leaves its brush, border and
            ' Enabled state as designed.
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub


    Public Sub Text31__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL GENERAL"
    End Sub
    
    Public Sub Text24__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The raw total is checked by CheckExcelValue before Text24's format is applied; Text28
        ' does the same with var_totO_T.
        e.Value = Me.Text24.TextFormat.Format(Me.CheckExcelValue(sender, CType(Me.var_totI_T, Object)))
    End Sub

    Public Sub Text28__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text28.TextFormat.Format(Me.CheckExcelValue(sender, CType(Me.var_totO_T, Object)))
    End Sub

    Private Sub ReportSummary2_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.var_NewPageGrp = 1 Then
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text154__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, CType(Me.wSemnat1, Object), True)
    End Sub

    Public Sub Text155__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, CType(Me.wSemnat2, Object), True)
    End Sub


    Public Sub Text63__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, CType(Me.wSemnat3, Object), True)
    End Sub

    Public Sub Raport_gestiune_EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Only the last rendered page is checked: exactly two components removes it, and any other
        ' count keeps it.
        Dim page As StiPage = Me.RenderedPages.Items(Me.RenderedPages.Count - 1)
        If page.GetComponents().Count = 2 Then
            Me.RenderedPages.RemoveAt(Me.RenderedPages.Count - 1)
        End If
    End Sub

    Public Sub Raport_gestiuneWordsToEnd__EndRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Replaces Text50's value delegate at end of render, so later evaluations call
        ' Text50_GetValue_End.
        CType(Me.Text50, StiSimpleText).SetText(New StiGetValue(AddressOf Me.Text50_GetValue_End))
    End Sub
End Class
