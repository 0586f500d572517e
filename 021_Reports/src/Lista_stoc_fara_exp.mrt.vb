' Computes stock value totals for a Stimulsoft report at three levels (GroupHeader1, GroupHeader2
' and Data1), each with three figures: remaining quantity (INTRAT - IESIT + R_I - R_E) times
' PRET_I, net quantity (INTRAT - IESIT) times PRET_I, and remaining quantity times PRET_EAT. Each
' level's BeginRender handler resets its accumulators and clears their text. Data1__Rendering
' feeds every row into all nine accumulators. Each level's EndRender handler then attaches a
' GetValue_End delegate that formats the finished sum. The order begin, rows, end must hold, or a
' total would mix in rows from an earlier block or be formatted before its rows are added.
Partial Public Class Lista_stoc
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Converts the running sum to Decimal before formatting, so the text reflects Text60_Sum as it
    ''' stands when the delegate bound in GroupHeader2__EndRender is evaluated.
    ''' </summary>
    Public Function Text60_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As String = Text60.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text60_Sum.GetValue(), GetType(Decimal), True))))
        Return result
    End Function

    Public Sub Text56__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Director economic :"
    End Sub

    Public Sub Text52__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Returns an expression string that sums the same rounded remaining-value formula that
        ' Data1__Rendering feeds into Text52_Sum; StoreToPrinted is set so the value is kept on
        ' the printed component.
        e.Value = "#%#{Sum(Data1,(Math.Round((stoc.INTRAT-stoc.IESIT+stoc.R_I-stoc.R_E)*(stoc.PRET_I),2)))}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text52_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As String = Text52.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text52_Sum.GetValue(), GetType(Decimal), True))))
        Return result
    End Function

    Public Sub Text54__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL GENERAL"
    End Sub

    Public Sub Text55__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Gestionar :"
    End Sub

    Public Sub Text57__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Intocmit : "
    End Sub

    Public Sub Text58__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Same pattern without the R_I and R_E terms, matching what Text58_Sum accumulates.
        e.Value = "#%#{Sum(Data1,(Math.Round((stoc.INTRAT-stoc.IESIT)*(stoc.PRET_I),2)))}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text58_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As String = Text58.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text58_Sum.GetValue(), GetType(Decimal), True))))
        Return result
    End Function

    Public Sub Text61__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Uses PRET_EAT instead of PRET_I, matching what Text61_Sum accumulates.
        e.Value = "#%#{Sum(Data1,(Math.Round(stoc.PRET_EAT*(stoc.INTRAT-stoc.IESIT+stoc.R_I-stoc.R_E),2)))}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text61_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As String = Text61.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text61_Sum.GetValue(), GetType(Decimal), True))))
        Return result
    End Function

    ''' <summary>
    ''' Init zeroes the three GroupHeader1 sums before the block's rows arrive, and clearing
    ''' TextValue drops the previous block's total text.
    ''' </summary>
    Public Sub GroupHeader1__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text48_Sum.Init()
        Text48.TextValue = ""
        Text51_Sum.Init()
        Text51.TextValue = ""
        Text59_Sum.Init()
        Text59.TextValue = ""
    End Sub

    ''' <summary>
    ''' Binding the delegates at end render means each text is produced from a sum that already
    ''' holds every row of the block.
    ''' </summary>
    Public Sub GroupHeader1__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text48.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text48_GetValue_End))
        Text51.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text51_GetValue_End))
        Text59.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text59_GetValue_End))
    End Sub

    Public Sub GroupHeader2__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text50_Sum.Init()
        Text50.TextValue = ""
        Text53_Sum.Init()
        Text53.TextValue = ""
        Text60_Sum.Init()
        Text60.TextValue = ""
    End Sub

    Public Sub GroupHeader2__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text50.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text50_GetValue_End))
        Text53.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text53_GetValue_End))
        Text60.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text60_GetValue_End))
    End Sub

    ''' <summary>
    ''' Resets the innermost set, so Text52, Text58 and Text61 total only the rows of the current
    ''' Data1 pass.
    ''' </summary>
    Public Sub Data1__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text52_Sum.Init()
        Text52.TextValue = ""
        Text58_Sum.Init()
        Text58.TextValue = ""
        Text61_Sum.Init()
        Text61.TextValue = ""
    End Sub

    Public Sub Data1__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text52.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text52_GetValue_End))
        Text58.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text58_GetValue_End))
        Text61.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text61_GetValue_End))
    End Sub

    ''' <summary>
    ''' Runs for each data row and adds the same three figures to every level, so the levels differ
    ''' only in when they are reset. Example: INTRAT 10, IESIT 3, R_I 2, R_E 1, PRET_I 2.5 and
    ''' PRET_EAT 3 add 20, 17.5 and 24.
    ''' </summary>
    Public Sub Data1__Rendering(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Each row is rounded to two decimals before it is summed, so a total is the sum of the
        ' rounded row values rather than the rounded sum of the exact products.
        Text48_Sum.CalcItem(System.Math.Round((stoc.INTRAT - stoc.IESIT + stoc.R_I - stoc.R_E) * stoc.PRET_I, 2))
        Text51_Sum.CalcItem(System.Math.Round((stoc.INTRAT - stoc.IESIT) * stoc.PRET_I, 2))
        Text59_Sum.CalcItem(System.Math.Round(stoc.PRET_EAT * (stoc.INTRAT - stoc.IESIT + stoc.R_I - stoc.R_E), 2))
        Text50_Sum.CalcItem(System.Math.Round((stoc.INTRAT - stoc.IESIT + stoc.R_I - stoc.R_E) * stoc.PRET_I, 2))
        Text53_Sum.CalcItem(System.Math.Round((stoc.INTRAT - stoc.IESIT) * stoc.PRET_I, 2))
        Text60_Sum.CalcItem(System.Math.Round(stoc.PRET_EAT * (stoc.INTRAT - stoc.IESIT + stoc.R_I - stoc.R_E), 2))
        Text52_Sum.CalcItem(System.Math.Round((stoc.INTRAT - stoc.IESIT + stoc.R_I - stoc.R_E) * stoc.PRET_I, 2))
        Text58_Sum.CalcItem(System.Math.Round((stoc.INTRAT - stoc.IESIT) * stoc.PRET_I, 2))
        Text61_Sum.CalcItem(System.Math.Round(stoc.PRET_EAT * (stoc.INTRAT - stoc.IESIT + stoc.R_I - stoc.R_E), 2))
    End Sub

    ''' <summary>
    ''' Binds Text44 to its delegate once this band has finished rendering, in the same deferred way
    ''' as the totals.
    ''' </summary>
    Public Sub Lista_stocWordsToEnd__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text44.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text44_GetValue_End))
    End Sub

End Class
