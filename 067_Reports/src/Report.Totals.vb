' Computes and formats the column totals of a Stimulsoft report whose data band is Data1. For each
' summed column a TextN__GetValue handler writes a "#%#{Sum(Data1,wtbl.Column)}" marker and flags
' it with StoreToPrinted. A matching TextN_GetValue_End function turns the TextN_Sum aggregate
' into display text. GroupHeader1__BeginRender resets the per-group sums and clears their texts.
' GroupHeader1__EndRender then binds each of those texts to its _End function, and
' Report_EndRender can drop the last rendered page.
Imports System
Imports System.Drawing
Imports System.Drawing.Printing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Print
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Chart
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report.Export


Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

#Region " Text107.GetValue "
    ''' <summary>
    ''' Builds the final text for Text107 from its aggregate. It reads the value from Text107_Sum
    ''' rather than from Text107 itself, so the result depends only on what the Sum object has
    ''' accumulated since its last Init.
    ''' </summary>
    Public Function Text107_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        ' Reads the aggregate, converts it to Decimal with ChangeType, runs it through
        ' CheckExcelValue with the rendering component, and formats it with Text107's own
        ' TextFormat. For example, if Text107_Sum holds 12, the Decimal 12 is checked and then
        ' formatted, so the format set on the component decides decimals and separators.
        Dim value As String = Text107.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text107_Sum.GetValue, GetType(Decimal), True), Decimal)))

        Return value
    End Function
#End Region

#Region " Text108.GetValue "
    ''' <summary>
    ''' Text108's final text comes from Text108_Sum. GroupHeader1__BeginRender resets that sum at
    ''' the start of each group, and GroupHeader1__EndRender binds this function as Text108's text
    ''' source.
    ''' </summary>
    Public Function Text108_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = Text108.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text108_Sum.GetValue, GetType(Decimal), True), Decimal)))

        Return value
    End Function
    ''' <summary>
    ''' Supplies Text108's value before the total is known. The value is a marker expression, not a
    ''' number, so nothing is summed here.
    ''' </summary>
    Public Sub Text108__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The string is assigned literally. It names the Sum function, the Data1 band and the BHCG
        ' column, so changing the column here does not change what Text108_Sum accumulates.
        e.Value = "#%#{Sum(Data1,wtbl.BHCG)}"
        ' StoreToPrinted keeps this value on the printed copy of the component, where the _End
        ' function bound later can supply the real text.
        e.StoreToPrinted = True
    End Sub
#End Region

#Region " Text109.GetValue "
    ''' <summary>
    ''' Same conversion and formatting path as Text107, but reading Text109_Sum and using Text109's
    ''' TextFormat.
    ''' </summary>
    Public Function Text109_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = Text109.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text109_Sum.GetValue, GetType(Decimal), True), Decimal)))

        Return value
    End Function
    ''' <summary>
    ''' Marker handler for the VSH column. Text114 uses the same expression, but only Text109 is
    ''' reset and rebound by the GroupHeader1 events.
    ''' </summary>
    Public Sub Text109__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.VSH)}"
        e.StoreToPrinted = True
    End Sub
#End Region

#Region " Text110.GetValue "
    ''' <summary>
    ''' Formats Text110_Sum's accumulated value through ChangeType, CheckExcelValue and Text110's
    ''' format.
    ''' </summary>
    Public Function Text110_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = Text110.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text110_Sum.GetValue, GetType(Decimal), True), Decimal)))

        Return value
    End Function
    ''' <summary>
    ''' Marker handler for the RH column. Text115 carries the identical expression.
    ''' </summary>
    Public Sub Text110__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.RH)}"
        e.StoreToPrinted = True
    End Sub
#End Region

#Region " Text111.GetValue "
    ''' <summary>
    ''' Final-text function for Text111. It is the last of the five totals in this file that
    ''' GroupHeader1__EndRender binds.
    ''' </summary>
    Public Function Text111_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = Text111.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text111_Sum.GetValue, GetType(Decimal), True), Decimal)))

        Return value
    End Function
    ''' <summary>
    ''' Marker handler for the GSANGUIN column. Text116 repeats it.
    ''' </summary>
    Public Sub Text111__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.GSANGUIN)}"
        e.StoreToPrinted = True
    End Sub
#End Region

#Region " Text3.GetValue "
    ''' <summary>
    ''' Fixed caption for the grand-total row. It sets no StoreToPrinted flag and has no _End
    ''' function, so it is printed as written.
    ''' </summary>
    Public Sub Text3__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL GENERAL  : "
    End Sub
#End Region

#Region " Text22.GetValue "
    ''' <summary>
    ''' Same Decimal conversion and formatting as the group totals. GroupHeader1__BeginRender does
    ''' not reset Text22_Sum, and GroupHeader1__EndRender does not bind this function.
    ''' </summary>
    Public Function Text22_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = Text22.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text22_Sum.GetValue, GetType(Decimal), True), Decimal)))

        Return value
    End Function
    ''' <summary>
    ''' Marker handler for the CA column, stored on the printed component like the others.
    ''' </summary>
    Public Sub Text22__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.CA)}"
        e.StoreToPrinted = True
    End Sub
#End Region

#Region " Text24.GetValue "
    ''' <summary>
    ''' Formats Text24_Sum. A change to Text24's TextFormat changes only how the number is shown,
    ''' not the total.
    ''' </summary>
    Public Function Text24_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = Text24.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text24_Sum.GetValue, GetType(Decimal), True), Decimal)))

        Return value
    End Function
    ''' <summary>
    ''' Marker handler for the HLG column.
    ''' </summary>
    Public Sub Text24__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.HLG)}"
        e.StoreToPrinted = True
    End Sub
#End Region

#Region " Text49.GetValue "
    ''' <summary>
    ''' Formats Text49_Sum through the shared ChangeType, CheckExcelValue and TextFormat chain.
    ''' </summary>
    Public Function Text49_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = Text49.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text49_Sum.GetValue, GetType(Decimal), True), Decimal)))

        Return value
    End Function
    ''' <summary>
    ''' Marker handler for the TQ column.
    ''' </summary>
    Public Sub Text49__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.TQ)}"
        e.StoreToPrinted = True
    End Sub
#End Region

#Region " Text52.GetValue "
    ''' <summary>
    ''' Formats Text52_Sum for display.
    ''' </summary>
    Public Function Text52_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = Text52.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text52_Sum.GetValue, GetType(Decimal), True), Decimal)))

        Return value
    End Function
    ''' <summary>
    ''' Marker handler for the TH column.
    ''' </summary>
    Public Sub Text52__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.TH)}"
        e.StoreToPrinted = True
    End Sub
#End Region

#Region " Text55.GetValue "
    ''' <summary>
    ''' Formats Text55_Sum for display.
    ''' </summary>
    Public Function Text55_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = Text55.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text55_Sum.GetValue, GetType(Decimal), True), Decimal)))

        Return value
    End Function
    ''' <summary>
    ''' Marker handler for the INR column.
    ''' </summary>
    Public Sub Text55__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.INR)}"
        e.StoreToPrinted = True
    End Sub
#End Region

#Region " Text56.GetValue "
    ''' <summary>
    ''' Formats Text56_Sum for display.
    ''' </summary>
    Public Function Text56_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = Text56.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text56_Sum.GetValue, GetType(Decimal), True), Decimal)))

        Return value
    End Function
    ''' <summary>
    ''' Marker handler for the APTT column.
    ''' </summary>
    Public Sub Text56__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.APTT)}"
        e.StoreToPrinted = True
    End Sub
#End Region

#Region " Text84.GetValue "
    ''' <summary>
    ''' Formats Text84_Sum. From Text84 through Text97 the texts follow the same pattern, one column
    ''' each.
    ''' </summary>
    Public Function Text84_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = Text84.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text84_Sum.GetValue, GetType(Decimal), True), Decimal)))

        Return value
    End Function
    ''' <summary>
    ''' Marker handler for the FIBRINOGEN column.
    ''' </summary>
    Public Sub Text84__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.FIBRINOGEN)}"
        e.StoreToPrinted = True
    End Sub
#End Region

#Region " Text85.GetValue "
    Public Function Text85_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = Text85.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text85_Sum.GetValue, GetType(Decimal), True), Decimal)))

        Return value
    End Function
    ''' <summary>
    ''' Marker handler for the UREE column.
    ''' </summary>
    Public Sub Text85__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.UREE)}"
        e.StoreToPrinted = True
    End Sub
#End Region

#Region " Text86.GetValue "
    Public Function Text86_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = Text86.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text86_Sum.GetValue, GetType(Decimal), True), Decimal)))

        Return value
    End Function
    ''' <summary>
    ''' Marker handler for the CREATININA column.
    ''' </summary>
    Public Sub Text86__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.CREATININA)}"
        e.StoreToPrinted = True
    End Sub
#End Region

#Region " Text87.GetValue "
    Public Function Text87_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = Text87.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text87_Sum.GetValue, GetType(Decimal), True), Decimal)))

        Return value
    End Function
    ''' <summary>
    ''' Marker handler for the TGP column.
    ''' </summary>
    Public Sub Text87__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.TGP)}"
        e.StoreToPrinted = True
    End Sub
#End Region

#Region " Text88.GetValue "
    Public Function Text88_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = Text88.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text88_Sum.GetValue, GetType(Decimal), True), Decimal)))

        Return value
    End Function
    ''' <summary>
    ''' Marker handler for the TGO column.
    ''' </summary>
    Public Sub Text88__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.TGO)}"
        e.StoreToPrinted = True
    End Sub
#End Region

#Region " Text89.GetValue "
    Public Function Text89_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = Text89.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text89_Sum.GetValue, GetType(Decimal), True), Decimal)))

        Return value
    End Function
    ''' <summary>
    ''' Marker handler for the GLICEMIE column.
    ''' </summary>
    Public Sub Text89__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.GLICEMIE)}"
        e.StoreToPrinted = True
    End Sub
#End Region

#Region " Text90.GetValue "
    Public Function Text90_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = Text90.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text90_Sum.GetValue, GetType(Decimal), True), Decimal)))

        Return value
    End Function
    ''' <summary>
    ''' Marker handler for the BILIRUBINA_T column.
    ''' </summary>
    Public Sub Text90__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.BILIRUBINA_T)}"
        e.StoreToPrinted = True
    End Sub
#End Region

#Region " Text91.GetValue "
    Public Function Text91_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = Text91.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text91_Sum.GetValue, GetType(Decimal), True), Decimal)))

        Return value
    End Function
    ''' <summary>
    ''' Marker handler for the BILIRUBINA_D column.
    ''' </summary>
    Public Sub Text91__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.BILIRUBINA_D)}"
        e.StoreToPrinted = True
    End Sub
#End Region

#Region " Text92.GetValue "
    Public Function Text92_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = Text92.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text92_Sum.GetValue, GetType(Decimal), True), Decimal)))

        Return value
    End Function
    ''' <summary>
    ''' Marker handler for the PROTEINA_R column.
    ''' </summary>
    Public Sub Text92__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.PROTEINA_R)}"
        e.StoreToPrinted = True
    End Sub
#End Region

#Region " Text93.GetValue "
    Public Function Text93_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = Text93.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text93_Sum.GetValue, GetType(Decimal), True), Decimal)))

        Return value
    End Function
    ''' <summary>
    ''' Marker handler for the EX_URINA column.
    ''' </summary>
    Public Sub Text93__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.EX_URINA)}"
        e.StoreToPrinted = True
    End Sub
#End Region

#Region " Text94.GetValue "
    Public Function Text94_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = Text94.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text94_Sum.GetValue, GetType(Decimal), True), Decimal)))

        Return value
    End Function
    ''' <summary>
    ''' Marker handler for the UROCULTURA column.
    ''' </summary>
    Public Sub Text94__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.UROCULTURA)}"
        e.StoreToPrinted = True
    End Sub
#End Region

#Region " Text95.GetValue "
    Public Function Text95_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = Text95.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text95_Sum.GetValue, GetType(Decimal), True), Decimal)))

        Return value
    End Function
    ''' <summary>
    ''' Marker handler for the CULTURI column.
    ''' </summary>
    Public Sub Text95__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.CULTURI)}"
        e.StoreToPrinted = True
    End Sub
#End Region

#Region " Text96.GetValue "
    Public Function Text96_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = Text96.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text96_Sum.GetValue, GetType(Decimal), True), Decimal)))

        Return value
    End Function
    ''' <summary>
    ''' Marker handler for the TESTHIV column.
    ''' </summary>
    Public Sub Text96__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.TESTHIV)}"
        e.StoreToPrinted = True
    End Sub
#End Region

#Region " Text97.GetValue "
    Public Function Text97_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = Text97.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text97_Sum.GetValue, GetType(Decimal), True), Decimal)))

        Return value
    End Function
    ''' <summary>
    ''' Marker handler for the ALTELE column.
    ''' </summary>
    Public Sub Text97__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.ALTELE)}"
        e.StoreToPrinted = True
    End Sub
#End Region

#Region " Text112.GetValue "
    Public Function Text112_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = Text112.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text112_Sum.GetValue, GetType(Decimal), True), Decimal)))

        Return value
    End Function
    ''' <summary>
    ''' Marker handler for the COPRO column.
    ''' </summary>
    Public Sub Text112__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.COPRO)}"
        e.StoreToPrinted = True
    End Sub
#End Region

#Region " Text113.GetValue "
    ''' <summary>
    ''' Formats Text113_Sum, which the GroupHeader1 events neither reset nor rebind.
    ''' </summary>
    Public Function Text113_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = Text113.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text113_Sum.GetValue, GetType(Decimal), True), Decimal)))

        Return value
    End Function
    ''' <summary>
    ''' Uses the same BHCG expression as Text108. Text108_Sum is re-initialised at every
    ''' GroupHeader1 start and this sum is not, so the two can differ once more than one group has
    ''' rendered.
    ''' </summary>
    Public Sub Text113__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.BHCG)}"
        e.StoreToPrinted = True
    End Sub
#End Region

#Region " Text114.GetValue "
    Public Function Text114_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = Text114.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text114_Sum.GetValue, GetType(Decimal), True), Decimal)))

        Return value
    End Function
    ''' <summary>
    ''' Same VSH expression as Text109, without the per-group reset.
    ''' </summary>
    Public Sub Text114__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.VSH)}"
        e.StoreToPrinted = True
    End Sub
#End Region

#Region " Text115.GetValue "
    Public Function Text115_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = Text115.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text115_Sum.GetValue, GetType(Decimal), True), Decimal)))

        Return value
    End Function
    ''' <summary>
    ''' Same RH expression as Text110, without the per-group reset.
    ''' </summary>
    Public Sub Text115__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.RH)}"
        e.StoreToPrinted = True
    End Sub
#End Region

#Region " Text116.GetValue "
    Public Function Text116_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = Text116.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text116_Sum.GetValue, GetType(Decimal), True), Decimal)))

        Return value
    End Function
    ''' <summary>
    ''' Same GSANGUIN expression as Text111, without the per-group reset.
    ''' </summary>
    Public Sub Text116__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.GSANGUIN)}"
        e.StoreToPrinted = True
    End Sub
#End Region


    ''' <summary>
    ''' Runs once rendering has finished and looks only at the final rendered page. Earlier pages
    ''' are never examined.
    ''' </summary>
    Public Sub Report_EndRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Count - 1 is the index of the last page in the zero-based RenderedPages collection.
        Dim page As Stimulsoft.Report.Components.StiPage = RenderedPages(RenderedPages.Count - 1)
        ' The page is removed only when it holds exactly four components. With three or five the
        ' page is kept, and after one removal the new last page is not checked again.
        If page.GetComponents.Count = 4 Then
            RenderedPages.RemoveAt(RenderedPages.Count - 1)
        End If
    End Sub

    ''' <summary>
    ''' Starts each GroupHeader1 instance by giving every per-group total a fresh aggregate and an
    ''' empty text. Without it, one group's sums would carry into the next.
    ''' </summary>
    Public Sub GroupHeader1__BeginRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Each pair calls Init on the Sum object and then blanks the text, so neither an old total
        ' nor an old marker survives into the new group.
        Text13_Sum.Init()
        Text13.TextValue = ""
        Text16_Sum.Init()
        Text16.TextValue = ""
        Text17_Sum.Init()
        Text17.TextValue = ""
        Text21_Sum.Init()
        Text21.TextValue = ""
        Text27_Sum.Init()
        Text27.TextValue = ""
        Text29_Sum.Init()
        Text29.TextValue = ""
        Text70_Sum.Init()
        Text70.TextValue = ""
        Text71_Sum.Init()
        Text71.TextValue = ""
        Text73_Sum.Init()
        Text73.TextValue = ""
        Text74_Sum.Init()
        Text74.TextValue = ""
        Text75_Sum.Init()
        Text75.TextValue = ""
        Text76_Sum.Init()
        Text76.TextValue = ""
        Text77_Sum.Init()
        Text77.TextValue = ""
        Text78_Sum.Init()
        Text78.TextValue = ""
        Text79_Sum.Init()
        Text79.TextValue = ""
        Text80_Sum.Init()
        Text80.TextValue = ""
        Text81_Sum.Init()
        Text81.TextValue = ""
        Text82_Sum.Init()
        Text82.TextValue = ""
        Text83_Sum.Init()
        Text83.TextValue = ""
        Text72_Sum.Init()
        Text72.TextValue = ""

        ' Text107 to Text111 get the same reset. Their BHCG, VSH, RH and GSANGUIN sums, and
        ' Text107's, restart at zero for each group.
        Text107_Sum.Init()
        Text107.TextValue = ""

        Text108_Sum.Init()
        Text108.TextValue = ""

        Text109_Sum.Init()
        Text109.TextValue = ""

        Text110_Sum.Init()
        Text110.TextValue = ""

        Text111_Sum.Init()
        Text111.TextValue = ""

    End Sub

    ''' <summary>
    ''' Runs after the group header has rendered and binds each per-group text to its _End function.
    ''' From then on the text is produced from the accumulated Sum object instead of the marker set
    ''' by the GetValue handler.
    ''' </summary>
    Public Sub GroupHeader1__EndRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' SetText wraps the function in an StiGetValue delegate. The component keeps a reference
        ' to the method rather than a computed string, so the value is read when the delegate is
        ' evaluated.
        Me.Text13.SetText(New StiGetValue(AddressOf Text13_GetValue_End))
        Me.Text16.SetText(New StiGetValue(AddressOf Text16_GetValue_End))
        Me.Text17.SetText(New StiGetValue(AddressOf Text17_GetValue_End))
        Me.Text21.SetText(New StiGetValue(AddressOf Text21_GetValue_End))
        Me.Text27.SetText(New StiGetValue(AddressOf Text27_GetValue_End))
        Me.Text29.SetText(New StiGetValue(AddressOf Text29_GetValue_End))
        Me.Text70.SetText(New StiGetValue(AddressOf Text70_GetValue_End))
        Me.Text71.SetText(New StiGetValue(AddressOf Text71_GetValue_End))
        Me.Text73.SetText(New StiGetValue(AddressOf Text73_GetValue_End))
        Me.Text74.SetText(New StiGetValue(AddressOf Text74_GetValue_End))
        Me.Text75.SetText(New StiGetValue(AddressOf Text75_GetValue_End))
        Me.Text76.SetText(New StiGetValue(AddressOf Text76_GetValue_End))
        Me.Text77.SetText(New StiGetValue(AddressOf Text77_GetValue_End))
        Me.Text78.SetText(New StiGetValue(AddressOf Text78_GetValue_End))
        Me.Text79.SetText(New StiGetValue(AddressOf Text79_GetValue_End))
        Me.Text80.SetText(New StiGetValue(AddressOf Text80_GetValue_End))
        Me.Text81.SetText(New StiGetValue(AddressOf Text81_GetValue_End))
        Me.Text82.SetText(New StiGetValue(AddressOf Text82_GetValue_End))
        Me.Text83.SetText(New StiGetValue(AddressOf Text83_GetValue_End))
        Me.Text72.SetText(New StiGetValue(AddressOf Text72_GetValue_End))

        ' The bound set matches the texts reset in GroupHeader1__BeginRender one for one. A total
        ' added to one handler without the other would either never reset or never show its final
        ' value.
        Me.Text107.SetText(New StiGetValue(AddressOf Text107_GetValue_End))

        Me.Text108.SetText(New StiGetValue(AddressOf Text108_GetValue_End))

        Me.Text109.SetText(New StiGetValue(AddressOf Text109_GetValue_End))

        Me.Text110.SetText(New StiGetValue(AddressOf Text110_GetValue_End))

        Me.Text111.SetText(New StiGetValue(AddressOf Text111_GetValue_End))

    End Sub
End Class
