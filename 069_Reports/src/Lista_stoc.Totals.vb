' Works out running totals for this report and prints them only after each band has finished
' rendering. For every data row, Data1__Rendering adds the same seven quantities (S1, S2, S3, S4,
' SUMA minus S_PLIN, S_PLIN and SUMA) to three sets of seven accumulators: one set for
' GroupHeader1, one for GroupHeader2 and one for the Data1 band. Each scope's BeginRender handler
' resets its own accumulators and blanks its text boxes. Its EndRender handler then binds each
' text box to a *_GetValue_End function, which formats the accumulated sum. A printed total is
' therefore correct only for the rows fed between that scope's BeginRender and EndRender calls.
Imports System
Imports Stimulsoft.Report

Partial Public Class Lista_stoc
    
    Inherits Stimulsoft.Report.StiReport
    
    ''' <summary>
    ''' Reads the accumulator, converts it to Decimal, passes it with the sender through
    ''' CheckExcelValue, and formats it with the box's own TextFormat. It runs only after
    ''' GroupHeader2__EndRender has bound it, so it sees the full sum for the group. For example,
    ''' two rows with S_PLIN 4 and 6 give 10.
    ''' </summary>
    Public Function Text35_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = Text35.TextFormat.Format(CheckExcelValue(sender, CType(StiReport.ChangeType(Text35_Sum.GetValue(),GetType(Decimal),true),Decimal)))
        Return value
    End Function
    
    ''' <summary>
    ''' Text56 does not get a computed number here. It gets a Sum expression string over Data1 that
    ''' matches what Text56_Sum accumulates in Data1__Rendering. StoreToPrinted is set so the value
    ''' is kept with the printed component.
    ''' </summary>
    Public Sub Text56__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(wtbl.SUMA))}"
        e.StoreToPrinted = true
    End Sub
    
    ''' <summary>
    ''' Follows the same pattern as the other *_GetValue_End functions. The SUMA total is formatted
    ''' with Text56's format once its group has ended.
    ''' </summary>
    Public Function Text56_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = Text56.TextFormat.Format(CheckExcelValue(sender, CType(StiReport.ChangeType(Text56_Sum.GetValue(),GetType(Decimal),true),Decimal)))
        Return value
    End Function
    
    Public Sub Text58__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(wtbl.S1))}"
        e.StoreToPrinted = true
    End Sub
    
    Public Function Text58_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = Text58.TextFormat.Format(CheckExcelValue(sender, CType(StiReport.ChangeType(Text58_Sum.GetValue(),GetType(Decimal),true),Decimal)))
        Return value
    End Function
    
    Public Sub Text31__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(wtbl.S2))}"
        e.StoreToPrinted = true
    End Sub
    
    Public Function Text31_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = Text31.TextFormat.Format(CheckExcelValue(sender, CType(StiReport.ChangeType(Text31_Sum.GetValue(),GetType(Decimal),true),Decimal)))
        Return value
    End Function
    
    Public Sub Text32__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(wtbl.S3))}"
        e.StoreToPrinted = true
    End Sub
    
    Public Function Text32_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = Text32.TextFormat.Format(CheckExcelValue(sender, CType(StiReport.ChangeType(Text32_Sum.GetValue(),GetType(Decimal),true),Decimal)))
        Return value
    End Function
    
    Public Sub Text33__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(wtbl.S4))}"
        e.StoreToPrinted = true
    End Sub
    
    Public Function Text33_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = Text33.TextFormat.Format(CheckExcelValue(sender, CType(StiReport.ChangeType(Text33_Sum.GetValue(),GetType(Decimal),true),Decimal)))
        Return value
    End Function
    
    Public Sub Text52__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The expression subtracts per row before summing, matching the CalcItem call for
        ' Text52_Sum. For rows with (SUMA 100, S_PLIN 40) and (SUMA 50, S_PLIN 10), the total is
        ' 60 + 40 = 100.
        e.Value = "#%#{Sum(Data1,(wtbl.SUMA-wtbl.S_PLIN))}"
        e.StoreToPrinted = true
    End Sub
    
    Public Function Text52_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = Text52.TextFormat.Format(CheckExcelValue(sender, CType(StiReport.ChangeType(Text52_Sum.GetValue(),GetType(Decimal),true),Decimal)))
        Return value
    End Function
    
    Public Sub Text40__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(wtbl.S_PLIN))}"
        e.StoreToPrinted = true
    End Sub
    
    Public Function Text40_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = Text40.TextFormat.Format(CheckExcelValue(sender, CType(StiReport.ChangeType(Text40_Sum.GetValue(),GetType(Decimal),true),Decimal)))
        Return value
    End Function
    
    Public Sub Text57__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(wtbl.SUMA))}"
        e.StoreToPrinted = true
    End Sub
    
    Public Function Text57_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = Text57.TextFormat.Format(CheckExcelValue(sender, CType(StiReport.ChangeType(Text57_Sum.GetValue(),GetType(Decimal),true),Decimal)))
        Return value
    End Function
    
    ''' <summary>
    ''' This is a fixed label with no accumulator behind it. It has no matching _GetValue_End
    ''' binding or StoreToPrinted flag.
    ''' </summary>
    Public Sub Text54__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL GENERAL"
    End Sub
    
    ''' <summary>
    ''' Runs at the start of each GroupHeader1 group. Without it, the totals of one group would
    ''' carry into the next.
    ''' </summary>
    Public Sub GroupHeader1__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text51_Sum.Init()
        ' Clearing the text keeps the box from showing the previous group's formatted value before
        ' the new binding is made.
        DirectCast(Text51,Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text36_Sum.Init()
        DirectCast(Text36,Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text37_Sum.Init()
        DirectCast(Text37,Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text38_Sum.Init()
        DirectCast(Text38,Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text48_Sum.Init()
        DirectCast(Text48,Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text30_Sum.Init()
        DirectCast(Text30,Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text55_Sum.Init()
        DirectCast(Text55,Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
    End Sub
    
    ''' <summary>
    ''' Binding happens only at the end of the group, after every row has been added. Reading the
    ''' sums any earlier would show partial totals.
    ''' </summary>
    Public Sub GroupHeader1__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        DirectCast(Text51,Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text51_GetValue_End))
        DirectCast(Text36,Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text36_GetValue_End))
        DirectCast(Text37,Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text37_GetValue_End))
        DirectCast(Text38,Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text38_GetValue_End))
        DirectCast(Text48,Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text48_GetValue_End))
        DirectCast(Text30,Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text30_GetValue_End))
        DirectCast(Text55,Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text55_GetValue_End))
    End Sub
    
    ''' <summary>
    ''' Does the same reset as GroupHeader1__BeginRender, but for the seven accumulators of the
    ''' inner group scope. Its boxes include Text35 and Text56, whose formatters are shown above.
    ''' </summary>
    Public Sub GroupHeader2__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text53_Sum.Init()
        DirectCast(Text53,Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text6_Sum.Init()
        DirectCast(Text6,Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text10_Sum.Init()
        DirectCast(Text10,Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text29_Sum.Init()
        DirectCast(Text29,Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text50_Sum.Init()
        DirectCast(Text50,Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text35_Sum.Init()
        DirectCast(Text35,Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text56_Sum.Init()
        DirectCast(Text56,Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
    End Sub
    
    ''' <summary>
    ''' Attaches the deferred formatters for the GroupHeader2 totals once that group's rows have all
    ''' been rendered.
    ''' </summary>
    Public Sub GroupHeader2__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        DirectCast(Text53,Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text53_GetValue_End))
        DirectCast(Text6,Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text6_GetValue_End))
        DirectCast(Text10,Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text10_GetValue_End))
        DirectCast(Text29,Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text29_GetValue_End))
        DirectCast(Text50,Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text50_GetValue_End))
        DirectCast(Text35,Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text35_GetValue_End))
        DirectCast(Text56,Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text56_GetValue_End))
    End Sub
    
    ''' <summary>
    ''' Resets the Data1-level accumulators each time the Data1 band starts. Their totals therefore
    ''' cover only the rows of that band run.
    ''' </summary>
    Public Sub Data1__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text58_Sum.Init()
        DirectCast(Text58,Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text31_Sum.Init()
        DirectCast(Text31,Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text32_Sum.Init()
        DirectCast(Text32,Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text33_Sum.Init()
        DirectCast(Text33,Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text52_Sum.Init()
        DirectCast(Text52,Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text40_Sum.Init()
        DirectCast(Text40,Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text57_Sum.Init()
        DirectCast(Text57,Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
    End Sub
    
    ''' <summary>
    ''' Binds Text58, Text31, Text32, Text33, Text52, Text40 and Text57 to their formatters. The
    ''' same boxes also carry Sum expressions from their __GetValue handlers.
    ''' </summary>
    Public Sub Data1__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        DirectCast(Text58,Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text58_GetValue_End))
        DirectCast(Text31,Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text31_GetValue_End))
        DirectCast(Text32,Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text32_GetValue_End))
        DirectCast(Text33,Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text33_GetValue_End))
        DirectCast(Text52,Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text52_GetValue_End))
        DirectCast(Text40,Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text40_GetValue_End))
        DirectCast(Text57,Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text57_GetValue_End))
    End Sub
    
    ''' <summary>
    ''' Called once per data row. It is the only place any of the 21 accumulators receive values, so
    ''' a row that skips this event adds nothing to any total.
    ''' </summary>
    Public Sub Data1__Rendering(ByVal sender As Object, ByVal e As System.EventArgs)
        Text51_Sum.CalcItem(wtbl.S1)
        Text36_Sum.CalcItem(wtbl.S2)
        Text37_Sum.CalcItem(wtbl.S3)
        Text38_Sum.CalcItem(wtbl.S4)
        ' The difference is taken per row and then accumulated. This gives the same total as
        ' subtracting the S_PLIN sum from the SUMA sum.
        Text48_Sum.CalcItem(wtbl.SUMA - wtbl.S_PLIN)
        Text30_Sum.CalcItem(wtbl.S_PLIN)
        Text55_Sum.CalcItem(wtbl.SUMA)
        ' The second set feeds the GroupHeader2 scope, in the same column order as the first set.
        Text53_Sum.CalcItem(wtbl.S1)
        Text6_Sum.CalcItem(wtbl.S2)
        Text10_Sum.CalcItem(wtbl.S3)
        Text29_Sum.CalcItem(wtbl.S4)
        Text50_Sum.CalcItem(wtbl.SUMA - wtbl.S_PLIN)
        Text35_Sum.CalcItem(wtbl.S_PLIN)
        Text56_Sum.CalcItem(wtbl.SUMA)
        ' The third set feeds the Data1 scope. Its order matches the Sum expressions set in the
        ' __GetValue handlers above.
        Text58_Sum.CalcItem(wtbl.S1)
        Text31_Sum.CalcItem(wtbl.S2)
        Text32_Sum.CalcItem(wtbl.S3)
        Text33_Sum.CalcItem(wtbl.S4)
        Text52_Sum.CalcItem(wtbl.SUMA - wtbl.S_PLIN)
        Text40_Sum.CalcItem(wtbl.S_PLIN)
        Text57_Sum.CalcItem(wtbl.SUMA)
    End Sub
    
    ''' <summary>
    ''' Defers Text44's text to Text44_GetValue_End, binding it when this component finishes
    ''' rendering.
    ''' </summary>
    Public Sub Lista_scadentarWordsToEnd__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        DirectCast(Text44,Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text44_GetValue_End))
    End Sub
End Class
