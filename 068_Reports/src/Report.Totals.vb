' Produces the total rows of a report by collecting running sums per row and filling the total
' text boxes afterwards. Each total box first returns a placeholder expression. A BeginRender
' handler resets that box's aggregate and clears its text. The Data1 Rendering handler then adds
' each row's values, and an EndRender handler hands the box an _End function that turns the
' aggregate into formatted text. The group header handlers restart one set of sums for every
' group, while the Data1 handlers restart the other sets, so the calls must run as BeginRender,
' then Rendering per row, then EndRender.
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Base
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports System.Drawing
Imports System.Drawing.Printing
Imports System

Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' The box returns a placeholder expression rather than a number. StoreToPrinted keeps it with
    ''' the printed output, so the final text can come later from Text40_GetValue_End once
    ''' Data1__EndRender assigns it.
    ''' </summary>
    Public Sub Text40__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.VAL_AMO+wtbl.VAL_AMO_LUNA)}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Reads Text40_Sum after the rows have been added, converts it to Decimal and passes it
    ''' through CheckExcelValue with the sender. It then formats the result with Text40's own
    ''' TextFormat. For example, rows with VAL_AMO 10 and VAL_AMO_LUNA 2, then 5 and 3, give 20
    ''' before formatting.
    ''' </summary>
    Public Function Text40_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim myvalue = CheckExcelValue(sender,CDec(ChangeType(Text40_Sum.GetValue(), GetType(Decimal), True)))
        Return Text40.TextFormat.Format(myvalue)
    End Function

    ''' <summary>
    ''' The label joins the current row's code and name with a dash, so it shows whichever row is
    ''' current when the label is evaluated.
    ''' </summary>
    Public Sub Text21__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL GESTIUNE " & ToString(sender, (wtbl.COD_GEST & " -  " & wtbl.DEN_GEST), True)
    End Sub

    Public Sub Text33__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL GENERAL"
    End Sub

    ''' <summary>
    ''' This follows the same placeholder pattern as Text40, but the total here is the sum of
    ''' VAL_INV alone.
    ''' </summary>
    Public Sub Text41__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.VAL_INV)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text41_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim myvalue = CheckExcelValue(sender,CDec(ChangeType(Text41_Sum.GetValue(), GetType(Decimal), True)))
        Return Text41.TextFormat.Format(myvalue)
    End Function

    Public Sub Text42__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.VAL_AMO)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text42_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim myvalue = CheckExcelValue(sender,CDec(ChangeType(Text42_Sum.GetValue(), GetType(Decimal), True)))
        Return Text42.TextFormat.Format(myvalue)
    End Function

    ''' <summary>
    ''' The difference is summed row by row, so a row where VAL_AMO exceeds VAL_INV lowers the total
    ''' and the result can be negative.
    ''' </summary>
    Public Sub Text43__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.VAL_INV-wtbl.VAL_AMO)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text43_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim myvalue = CheckExcelValue(sender,CDec(ChangeType(Text43_Sum.GetValue(), GetType(Decimal), True)))
        Return Text43.TextFormat.Format(myvalue)
    End Function

    Public Sub Text44__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.VAL_AMO_LUNA)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text44_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim myvalue = CheckExcelValue(sender,CDec(ChangeType(Text44_Sum.GetValue(), GetType(Decimal), True)))
        Return Text44.TextFormat.Format(myvalue)
    End Function

    ''' <summary>
    ''' The expression matches Text40's, but Text45_Sum is fed and reset on its own, so the two
    ''' boxes only agree while both are fed the same rows.
    ''' </summary>
    Public Sub Text45__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.VAL_AMO+wtbl.VAL_AMO_LUNA)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text45_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim myvalue = CheckExcelValue(sender,CDec(ChangeType(Text45_Sum.GetValue(), GetType(Decimal), True)))
        Return Text45.TextFormat.Format(myvalue)
    End Function

    ''' <summary>
    ''' Runs each time the group header starts. Init empties the group aggregates and clearing
    ''' TextValue drops the previous group's text, so a new group never shows the sums of the one
    ''' before it.
    ''' </summary>
    Public Sub GroupHeader2__BeginRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Text34_Sum.Init()
        CType(Text34, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text35_Sum.Init()
        CType(Text35, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text57_Sum.Init()
        CType(Text57, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text58_Sum.Init()
        CType(Text58, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text59_Sum.Init()
        CType(Text59, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
    End Sub

    ''' <summary>
    ''' Each group box gets a delegate instead of a fixed string, so its text comes from its _End
    ''' function reading the aggregate when that delegate is called.
    ''' </summary>
    Public Sub GroupHeader2__EndRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CType(Text34, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Text34_GetValue_End)
        CType(Text35, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Text35_GetValue_End)
        CType(Text57, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Text57_GetValue_End)
        CType(Text58, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Text58_GetValue_End)
        CType(Text59, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Text59_GetValue_End)
    End Sub

    ''' <summary>
    ''' Resets all ten Data1-level aggregates and clears their text when Data1 starts rendering.
    ''' Without this, sums would carry over from an earlier pass.
    ''' </summary>
    Public Sub Data1__BeginRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Text36_Sum.Init()
        CType(Text36, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text37_Sum.Init()
        CType(Text37, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text38_Sum.Init()
        CType(Text38, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text39_Sum.Init()
        CType(Text39, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text40_Sum.Init()
        CType(Text40, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text41_Sum.Init()
        CType(Text41, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text42_Sum.Init()
        CType(Text42, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text43_Sum.Init()
        CType(Text43, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text44_Sum.Init()
        CType(Text44, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text45_Sum.Init()
        CType(Text45, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
    End Sub

    ''' <summary>
    ''' Assigns the formatting delegates only after Data1 has finished, once every row has been
    ''' added to the aggregates.
    ''' </summary>
    Public Sub Data1__EndRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CType(Text36, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Text36_GetValue_End)
        CType(Text37, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Text37_GetValue_End)
        CType(Text38, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Text38_GetValue_End)
        CType(Text39, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Text39_GetValue_End)
        CType(Text40, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Text40_GetValue_End)
        CType(Text41, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Text41_GetValue_End)
        CType(Text42, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Text42_GetValue_End)
        CType(Text43, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Text43_GetValue_End)
        CType(Text44, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Text44_GetValue_End)
        CType(Text45, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Text45_GetValue_End)
    End Sub

    ''' <summary>
    ''' Called once per row, this feeds every expression into three aggregates: a group-level one
    ''' and two Data1-level ones. For example, a row with VAL_INV 100, VAL_AMO 30 and VAL_AMO_LUNA 5
    ''' adds 70 to Text57, Text38 and Text43, and adds 35 to Text59, Text40 and Text45.
    ''' </summary>
    Public Sub Data1__Rendering(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Text34_Sum.CalcItem(wtbl.VAL_INV)
        Text35_Sum.CalcItem(wtbl.VAL_AMO)
        Text57_Sum.CalcItem((wtbl.VAL_INV-wtbl.VAL_AMO))
        Text58_Sum.CalcItem(wtbl.VAL_AMO_LUNA)
        Text59_Sum.CalcItem((wtbl.VAL_AMO+wtbl.VAL_AMO_LUNA))


        ' Text36–40 and Text41–45 receive identical items and are both reset in
        ' Data1__BeginRender, so each pair holds equal sums.
        Text36_Sum.CalcItem(wtbl.VAL_INV)
        Text37_Sum.CalcItem(wtbl.VAL_AMO)
        Text38_Sum.CalcItem((wtbl.VAL_INV-wtbl.VAL_AMO))
        Text39_Sum.CalcItem(wtbl.VAL_AMO_LUNA)
        Text40_Sum.CalcItem((wtbl.VAL_AMO+wtbl.VAL_AMO_LUNA))

        Text41_Sum.CalcItem(wtbl.VAL_INV)
        Text42_Sum.CalcItem(wtbl.VAL_AMO)
        Text43_Sum.CalcItem((wtbl.VAL_INV-wtbl.VAL_AMO))
        Text44_Sum.CalcItem(wtbl.VAL_AMO_LUNA)
        Text45_Sum.CalcItem((wtbl.VAL_AMO+wtbl.VAL_AMO_LUNA))
    End Sub

    ''' <summary>
    ''' Text50 follows the same delegate pattern as the other totals, with its text supplied by
    ''' Text50_GetValue_End after this band has rendered.
    ''' </summary>
    Public Sub ReportWordsToEnd__EndRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CType(Text50, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Text50_GetValue_End)
    End Sub


#Region " StiReport Designer generated code - do not modify"

#End Region

 
End Class
