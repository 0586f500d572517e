Imports System
Imports System.Drawing
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components

''' <summary>
''' A payroll statement report for one month. It lists wtbl rows grouped by sub-unit, with
''' per-sub-unit and overall totals for the card amount and the full amount, and four signature
''' texts taken from the wSemnat variables.
''' </summary>
Public Class Statav
    Inherits Stimulsoft.Report.StiReport
    ''' <summary>
    ''' The public fields mirror the dictionary variables of the same name declared in
    ''' InitializeComponent. The caller fills them before rendering.
    ''' </summary>
    Public var_lunaRO As String
    ''' <summary>
    ''' var_an is the year printed after the month in Text7's title; like most of these fields it
    ''' starts as an empty string in InitializeComponent, while var_lunaRO starts as two
    ''' apostrophes, so an unset month prints those two characters.
    ''' </summary>
    Public var_an As String
    ''' <summary>
    ''' var_cf is printed by Text47 after the fixed label "Cod fiscal : ".
    ''' </summary>
    Public var_cf As String
    ''' <summary>
    ''' var_densoc is printed unchanged by Text46, the first line of the report title.
    ''' </summary>
    Public var_densoc As String
    ''' <summary>
    ''' The four wSemnat fields feed the summary texts two by two: wSemnat1 (Text154) left and
    ''' wSemnat2 (Text25) right on the first row, then wSemnat3 (Text26) and wSemnat4 (Text27) on a
    ''' lower row.
    ''' </summary>
    Public wSemnat1 As String
    Public wSemnat2 As String
    Public wSemnat3 As String
    ''' <summary>
    ''' var_denSm1 is upper-cased by Text7 before it is joined into the title.
    ''' </summary>
    Public var_denSm1 As String
    ''' <summary>
    ''' var_denSm2 follows "Suma " in both amount headings, Text33 and Text28.
    ''' </summary>
    Public var_denSm2 As String
    Public wSemnat4 As String
    ''' <summary>
    ''' Page1 is the only page, set to A4 as 8.27 by 11.69 inches because ReportUnit is Inches.
    ''' </summary>
    Public Page1 As Stimulsoft.Report.Components.StiPage
    Public ReportTitle1 As Stimulsoft.Report.Components.StiReportTitleBand
    Public Text7 As Stimulsoft.Report.Components.StiText
    Public Text46 As Stimulsoft.Report.Components.StiText
    Public Text47 As Stimulsoft.Report.Components.StiText
    Public PageFooter1 As Stimulsoft.Report.Components.StiPageFooterBand
    Public Text44 As Stimulsoft.Report.Components.StiText
    Public Text10 As Stimulsoft.Report.Components.StiText
    Public PageHeader1 As Stimulsoft.Report.Components.StiPageHeaderBand
    Public Text3 As Stimulsoft.Report.Components.StiText
    Public Text4 As Stimulsoft.Report.Components.StiText
    Public Text5 As Stimulsoft.Report.Components.StiText
    Public Text28 As Stimulsoft.Report.Components.StiText
    Public Text33 As Stimulsoft.Report.Components.StiText
    Public Text18 As Stimulsoft.Report.Components.StiText
    Public Text20 As Stimulsoft.Report.Components.StiText
    Public EndPointPrimitive1 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive2 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive2 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive3 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive3 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive4 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive4 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive6 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive6 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive7 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive1 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive7 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public Text45 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' GroupHeader3 groups the Data1 rows by ID_SUBUNIT; its BeginRender and EndRender handlers
    ''' manage the per-sub-unit totals printed by GroupFooter1.
    ''' </summary>
    Public GroupHeader3 As Stimulsoft.Report.Components.StiGroupHeaderBand
    Public Text22 As Stimulsoft.Report.Components.StiText
    Public Text11 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Data1 prints one row per wtbl record that passes Data1__GetFilter, sorted by ID_SUBUNIT and
    ''' then NUME.
    ''' </summary>
    Public Data1 As Stimulsoft.Report.Components.StiDataBand
    Public Text2 As Stimulsoft.Report.Components.StiText
    Public Text8 As Stimulsoft.Report.Components.StiText
    Public Text1 As Stimulsoft.Report.Components.StiText
    Public Text9 As Stimulsoft.Report.Components.StiText
    Public Text19 As Stimulsoft.Report.Components.StiText
    Public Text151 As Stimulsoft.Report.Components.StiText
    Public Text15 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' HorizontalLine2 is the signature line drawn in each data row under Text151.
    ''' </summary>
    Public HorizontalLine2 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public GroupFooter1 As Stimulsoft.Report.Components.StiGroupFooterBand
    Public Text12 As Stimulsoft.Report.Components.StiText
    Public Text13 As Stimulsoft.Report.Components.StiText
    Public Text14 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Each StiSumDecimalFunctionService field is an accumulator, filled in Data1__Rendering and
    ''' read by the matching _GetValue_End function; all four are listed in AggregateFunctions.
    ''' </summary>
    Public Text14_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text17 As Stimulsoft.Report.Components.StiText
    Public Text17_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text23 As Stimulsoft.Report.Components.StiText
    Public ReportSummary1 As Stimulsoft.Report.Components.StiReportSummaryBand
    Public Text54 As Stimulsoft.Report.Components.StiText
    Public Text21 As Stimulsoft.Report.Components.StiText
    Public Text21_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text16 As Stimulsoft.Report.Components.StiText
    Public Text16_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text24 As Stimulsoft.Report.Components.StiText
    Public Text154 As Stimulsoft.Report.Components.StiText
    Public Text25 As Stimulsoft.Report.Components.StiText
    Public Text26 As Stimulsoft.Report.Components.StiText
    Public Text27 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Rectangle1 and the vertical lines sit on the page at the header's position; each start and
    ''' end point primitive in PageHeader1 has a ReferenceToGuid equal to the Guid of one of these
    ''' shapes, which anchors that shape to the header band.
    ''' </summary>
    Public Rectangle1 As Stimulsoft.Report.Components.StiRectanglePrimitive
    Public VerticalLine1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine3 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine5 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine6 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    ''' <summary>
    ''' The watermark has no image and uses a 100-point font with a black brush at alpha 50, so any
    ''' text given to it prints faint.
    ''' </summary>
    Public Page1_Watermark As Stimulsoft.Report.Components.StiWatermark
    ''' <summary>
    ''' This object is assigned to the report's PrinterSettings in InitializeComponent.
    ''' </summary>
    Public Statav_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings
    ''' <summary>
    ''' The only data source, filled by the caller. Its column names must match those registered in
    ''' InitializeComponent2 and read by wtblDataSource.
    ''' </summary>
    Public wtbl As wtblDataSource

    ''' <summary>
    ''' InitializeComponent assigns every variable field its default, so values the caller sets
    ''' after New returns are the ones the handlers print.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

''' <summary>
''' The separators are fixed: two spaces after "STAT" and four before "luna", so with var_denSm1
''' "abc" the title starts "STAT  ABC    luna  ".
''' </summary>
Public Sub Text7__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The title joins var_denSm1 in upper case with the month and year variables. All values
        ' are set by the caller, and an unset variable prints as empty text.
        e.Value = "STAT  " + ToString(sender, Stimulsoft.Report.Dictionary.StiFunctionsStrings.ToUpperCase(var_denSm1), true) + "    luna  " + ToString(sender, var_lunaRO, true) + " - " + ToString(sender, var_an, true)
End Sub

Public Sub Text46__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Printed in the report title, which only appears once, at the top of the first page.
        e.Value = ToString(sender, var_densoc, true)
End Sub

Public Sub Text47__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cod fiscal : " + ToString(sender, var_cf, true)
End Sub

Public Sub Text44__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The "#%#" prefix with StoreToPrinted leaves a placeholder here, because TotalPageCount
        ' is not known until every page is laid out. StatavWordsToEnd__EndRender later swaps in
        ' Text44_GetValue_End to write the real numbers.
        e.Value = "#%#pagina {PageNumber}/{TotalPageCount}"
        ' StoreToPrinted keeps the placeholder in the rendered page so the end-of-report handler
        ' can replace it.
        e.StoreToPrinted = True
End Sub

Public Function Text44_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        ' Evaluated once per rendered page after rendering, so the second of five pages reads
        ' "pagina 2/5".
        Dim Value As String = "pagina " + ToString(sender, PageNumber, true) + "/" + ToString(sender, TotalPageCount, true)
        Return Value
End Function

Public Sub Text10__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Fixed text printed in every page footer beside the page counter.
        e.Value = "(c) Acme Systems    www.acme.example"
End Sub

Public Sub Text3__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The heading texts are laid out left to right as Nr.crt, Marca, name, card amount, full
        ' amount and signature, matching the X positions of the data-row texts below them.
        e.Value = "Nr.crt"
End Sub

Public Sub Text4__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Nume si prenume"
End Sub

Public Sub Text5__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Marca"
End Sub

Public Sub Text28__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Text28 sits over the full-amount column, Text19, which prints SUMA.
        e.Value = "Suma " + ToString(sender, var_denSm2, true)
End Sub

''' <summary>
''' This heading sits over the card column; Text18 prints "card" beneath it. Text28 carries the same
''' wording over the full-amount column, so the two are told apart only by position.
''' </summary>
Public Sub Text33__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Suma " + ToString(sender, var_denSm2, true)
End Sub

Public Sub Text18__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "card"
End Sub

Public Sub Text20__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Heading for the signature column, over Text151 and HorizontalLine2.
        e.Value = "Semnatura"
End Sub

Public Sub Text45__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Text45 yields only a carriage return and line feed, so it prints nothing visible.
        e.Value = ChrW(13) + ChrW(10)
End Sub

''' <summary>
''' Grouping is by ID_SUBUNIT, so a new header and footer pair starts whenever the value changes
''' from one row to the next. The Sort on Data1 (ID_SUBUNIT, then NUME) keeps each sub-unit's rows
''' together. Removing that sort would split a sub-unit into several groups.
''' </summary>
Public Sub GroupHeader3__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        ' The group value is the Long ID_SUBUNIT, so two sub-units with the same DEN_UNIT but
        ' different IDs still form separate groups.
        e.Value = wtbl.ID_SUBUNIT
End Sub

Public Sub Text22__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The header is rendered when a group starts, so this shows DEN_UNIT from that group's
        ' first row, indented by four spaces.
        e.Value = "    " + ToString(sender, wtbl.DEN_UNIT, true)
End Sub

Public Sub Text11__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Subunitate : "
End Sub

''' <summary>
''' Rows print, and are summed, only when ALES is 1 and ID is not 0. Both values are converted to
''' Decimal before comparing, so an ALES of 2 or an ID of 0 drops the row from both the list and the
''' totals.
''' </summary>
Public Sub Data1__GetFilter(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiFilterEventArgs)
        e.Value = (CDec(StiReport.ChangeType(wtbl.ALES, GetType(Decimal), true)) = 1 AndAlso CDec(StiReport.ChangeType(wtbl.ID, GetType(Decimal), true)) <> 0)
End Sub

Public Sub Text2__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' SUMA_CARD is formatted through Text2's own TextFormat, so changing that format changes
        ' the cell without touching this handler.
        e.Value = Text2.TextFormat.Format(CheckExcelValue(sender, wtbl.SUMA_CARD))
End Sub

''' <summary>
''' LineThrough numbers rows across the whole report and does not restart at each sub-unit. Text15
''' prints the same number at the other end of the row.
''' </summary>
Public Sub Text8__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The third printed row shows "3."; filtered-out rows are not printed.
        e.Value = ToString(sender, LineThrough, true) + "."
End Sub

Public Sub Text1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.NUME, true)
End Sub

Public Sub Text9__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.MARCA, true)
End Sub

Public Sub Text19__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' SUMA is formatted through Text19's own TextFormat, the same way Text2 formats the card
        ' amount.
        e.Value = Text19.TextFormat.Format(CheckExcelValue(sender, wtbl.SUMA))
End Sub

''' <summary>
''' The hatch means no cash is left to pay. With SUMA 1500 and SUMA_CARD 1500 the difference is 0,
''' so the hatch prints. With SUMA 1500 and SUMA_CARD 1200 the difference is 300 and the cell stays
''' blank for a signature. A card amount above the total also prints the hatch.
''' </summary>
Public Sub Text151__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIF((wtbl.SUMA - wtbl.SUMA_CARD) > 0, "", "       ///////////////////"), true)
End Sub

Public Sub Text15__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The dot comes first here, so the third row ends with ".3".
        e.Value = "." + ToString(sender, LineThrough, true)
End Sub

Public Sub Text12__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Total subunitate : "
End Sub

Public Sub Text13__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Rendered in GroupFooter1, so DEN_UNIT is read from the row that is current when the
        ' footer prints.
        e.Value = "    " + ToString(sender, wtbl.DEN_UNIT, true)
End Sub

Public Sub Text14__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The expression after the marker is not computed here; the printed value comes from
        ' Text14_Sum through Text14_GetValue_End once GroupHeader3__EndRender has swapped it in.
        e.Value = "#%#{Sum(Data1,wtbl.SUMA)}"
        e.StoreToPrinted = True
End Sub

''' <summary>
''' The value is read from the aggregator, converted to Decimal and formatted with Text14's own
''' format. Text17, Text21 and Text16 follow the same pattern with their own aggregators.
''' </summary>
Public Function Text14_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        ' For a sub-unit with two printed rows of SUMA 1500 and 1200, Text14_Sum holds 2700 and
        ' this returns 2700 formatted with Text14's format.
        Dim Value As String = Text14.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text14_Sum.GetValue(), GetType(Decimal), true))))
        Return Value
End Function

Public Sub Text17__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Sub-unit card total, read from Text17_Sum through Text17_GetValue_End, which
        ' GroupHeader3__EndRender swaps in.
        e.Value = "#%#{Sum(Data1,wtbl.SUMA_CARD)}"
        e.StoreToPrinted = True
End Sub

Public Function Text17_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        ' The aggregator result is converted to Decimal before formatting, matching the Decimal
        ' values passed to CalcItem.
        Dim Value As String = Text17.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text17_Sum.GetValue(), GetType(Decimal), true))))
        Return Value
End Function

''' <summary>
''' Line, unlike LineThrough, is tied to the current group.
''' </summary>
Public Sub Text23__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The group line count is wrapped in parentheses under the sub-unit total label.
        e.Value = "(" + ToString(sender, Line, true) + ")"
End Sub

Public Sub Text54__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL GENERAL"
End Sub

Public Sub Text21__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Grand card total: the same placeholder mechanism, but fed by Text21_Sum, which is reset
        ' only in Data1__BeginRender.
        e.Value = "#%#{Sum(Data1,wtbl.SUMA_CARD)}"
        e.StoreToPrinted = True
End Sub

Public Function Text21_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        ' Reads Text21_Sum, which receives every printed row's SUMA_CARD across all sub-units.
        Dim Value As String = Text21.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text21_Sum.GetValue(), GetType(Decimal), true))))
        Return Value
End Function

Public Sub Text16__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Grand full-amount total, shown beside Text21 in the report summary.
        e.Value = "#%#{Sum(Data1,wtbl.SUMA)}"
        e.StoreToPrinted = True
End Sub

Public Function Text16_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        ' Reads Text16_Sum, so with sub-unit totals of 2700 and 1800 this returns 4500 formatted.
        Dim Value As String = Text16.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text16_Sum.GetValue(), GetType(Decimal), true))))
        Return Value
End Function

''' <summary>
''' The same row counter as the data rows is shown in the grand summary.
''' </summary>
Public Sub Text24__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Shows the value LineThrough holds when the summary band renders, in parentheses.
        e.Value = "(" + ToString(sender, LineThrough, true) + ")"
End Sub

Public Sub Text154__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The summary texts print the caller's strings as given; an empty field leaves a blank
        ' area.
        e.Value = ToString(sender, wSemnat1, true)
End Sub

Public Sub Text25__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wSemnat2, true)
End Sub

Public Sub Text26__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wSemnat3, true)
End Sub

Public Sub Text27__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wSemnat4, true)
End Sub

''' <summary>
''' Clears the sub-unit accumulators at the start of each group, so each footer shows only its own
''' sub-unit. Without this reset, every later footer would carry the previous sub-units' amounts.
''' </summary>
Public Sub GroupHeader3__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
    ' Init clears the accumulator and the TextValue reset drops any text left from the previous
    ' group's footer; both pairs must run before the group's first row reaches Data1__Rendering.
    Text14_Sum.Init()
    Text14.TextValue = ""
    Text17_Sum.Init()
    Text17.TextValue = ""
End Sub

''' <summary>
''' The footer values were stored as placeholders, so the accumulated sums are only read through the
''' _GetValue_End functions. The accumulators must not be reset again between this point and the
''' footer.
''' </summary>
Public Sub GroupHeader3__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
    ' The SetText calls give each footer text a function that reads its accumulator when the value
    ' is finally resolved.
    Text14.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Me.Text14_GetValue_End))
    Text17.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Me.Text17_GetValue_End))
End Sub

''' <summary>
''' The grand-total accumulators are reset once, when the data band starts. They are not reset per
''' group, so they sum the whole report.
''' </summary>
Public Sub Data1__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
    ' Without this reset a second rendering of the same report object would start from the
    ' previous run's totals.
    Text21_Sum.Init()
    Text21.TextValue = ""
    Text16_Sum.Init()
    Text16.TextValue = ""
End Sub

Public Sub Data1__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
    ' Same swap as in GroupHeader3__EndRender, applied to the grand totals in the report summary.
    Text21.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Me.Text21_GetValue_End))
    Text16.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Me.Text16_GetValue_End))
End Sub

''' <summary>
''' Each amount is added to two accumulators. SUMA goes to the sub-unit sum (Text14) and the grand
''' sum (Text16); SUMA_CARD goes to Text17 and Text21. A new summed column needs an entry here, a
''' reset in a BeginRender handler, and a place in AggregateFunctions.
''' </summary>
Public Sub Data1__Rendering(ByVal sender As Object, ByVal e As System.EventArgs)
    ' Each pair of calls is independent, so their order does not matter; a row adds its SUMA once
    ' to the group sum and once to the grand sum.
    Text14_Sum.CalcItem(wtbl.SUMA)
    Text17_Sum.CalcItem(wtbl.SUMA_CARD)
    Text21_Sum.CalcItem(wtbl.SUMA_CARD)
    Text16_Sum.CalcItem(wtbl.SUMA)
End Sub

''' <summary>
''' Runs once after the whole report has rendered, which is the only point where TotalPageCount is
''' final. Without it, the footer would keep the "#%#" placeholder.
''' </summary>
Public Sub StatavWordsToEnd__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
    ' Only the page counter is swapped here; the footer totals are swapped in the band EndRender
    ' handlers.
    Text44.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Me.Text44_GetValue_End))
End Sub

        Private Sub InitializeComponent()
        Me.wtbl = New wtblDataSource()
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "", "", "", GetType(String), "", True, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_lunaRO", "var_lunaRO", "", GetType(String), "''", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_an", "var_an", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_cf", "var_cf", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_densoc", "var_densoc", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "wSemnat1", "wSemnat1", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "wSemnat2", "wSemnat2", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "wSemnat3", "wSemnat3", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_denSm1", "var_denSm1", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_denSm2", "var_denSm2", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "wSemnat4", "wSemnat4", "", GetType(String), "", False, False, False))
        Me.NeedsCompiling = false
        Me.Text16_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()
        Me.Text21_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()
        Me.Text17_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()
        Me.Text14_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()
        Me.var_lunaRO = "''"
        Me.var_an = ""
        Me.var_cf = ""
        Me.var_densoc = ""
        Me.wSemnat1 = ""
        Me.wSemnat2 = ""
        Me.wSemnat3 = ""
        Me.var_denSm1 = ""
        Me.var_denSm2 = ""
        Me.wSemnat4 = ""
        Me.EngineVersion = Stimulsoft.Report.Engine.StiEngineVersion.EngineV2
        Me.PreviewSettings = 30281823
        Me.ReferencedAssemblies = New String() {"System.Dll", "System.Drawing.Dll", "System.Windows.Forms.Dll", "System.Data.Dll", "System.Xml.Dll", "Stimulsoft.Controls.Dll", "Stimulsoft.Base.Dll", "Stimulsoft.Report.Dll"}
        Me.ReportAlias = "Statav"
        Me.ReportChanged = New Date(2020, 3, 21, 10, 26, 22, 950)
        Me.ReportCreated = New Date(2008, 12, 19, 13, 2, 38, 0)
        Me.ReportFile = "D:\b_teh\salarii_app\reports\statav.mrt"
        Me.ReportGuid = "79ce7d1ac91e43aba9a31a612fc9fba1"
        Me.ReportName = "Statav"
        Me.ReportUnit = Stimulsoft.Report.StiReportUnitType.Inches
        Me.ReportVersion = "2011.1.904"
        Me.ScriptLanguage = Stimulsoft.Report.StiReportLanguageType.VB
        Me.Page1 = New Stimulsoft.Report.Components.StiPage()
        Me.Page1.Guid = "fe8ef520d51d44598185d65f0518b118"
        Me.Page1.Name = "Page1"
        Me.Page1.PageHeight = 11.69
        Me.Page1.PageWidth = 8.27
        Me.Page1.PaperSize = System.Drawing.Printing.PaperKind.A4
        Me.Page1.TitleBeforeHeader = true
        Me.Page1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 2.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Page1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.ReportTitle1 = New Stimulsoft.Report.Components.StiReportTitleBand()
        Me.ReportTitle1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0!, 0.15, 8.07, 0.79)
        Me.ReportTitle1.Name = "ReportTitle1"
        Me.ReportTitle1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.ReportTitle1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text7 = New Stimulsoft.Report.Components.StiText()
        Me.Text7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.96, 0.46, 4.38, 0.2)
        Me.Text7.Name = "Text7"
        AddHandler CType(Me.Text7,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text7__GetValue
        Me.Text7.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text7.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text7.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text7.Guid = Nothing
        Me.Text7.Interaction = Nothing
        Me.Text7.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text7.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text7.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text46 = New Stimulsoft.Report.Components.StiText()
        Me.Text46.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.69, 0.14, 3.45, 0.21)
        Me.Text46.Name = "Text46"
        AddHandler CType(Me.Text46,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text46__GetValue
        Me.Text46.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text46.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text46.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text46.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Text46.Guid = Nothing
        Me.Text46.Interaction = Nothing
        Me.Text46.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text46.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text46.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text47 = New Stimulsoft.Report.Components.StiText()
        Me.Text47.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.7, 0.35, 2.34, 0.2)
        Me.Text47.Name = "Text47"
        AddHandler CType(Me.Text47,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text47__GetValue
        Me.Text47.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text47.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text47.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text47.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Text47.Guid = Nothing
        Me.Text47.Interaction = Nothing
        Me.Text47.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text47.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text47.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.ReportTitle1.Guid = Nothing
        Me.ReportTitle1.Interaction = Nothing
        Me.PageFooter1 = New Stimulsoft.Report.Components.StiPageFooterBand()
        Me.PageFooter1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0!, 11.3, 8.07, 0.29)
        Me.PageFooter1.Name = "PageFooter1"
        Me.PageFooter1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.PageFooter1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text44 = New Stimulsoft.Report.Components.StiText()
        Me.Text44.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.22, 0.03, 2.05, 0.2)
        Me.Text44.Name = "Text44"
        AddHandler CType(Me.Text44,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text44__GetValue
        Me.Text44.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text44.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text44.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text44.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Text44.Guid = Nothing
        Me.Text44.Interaction = Nothing
        Me.Text44.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text44.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text44.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text10 = New Stimulsoft.Report.Components.StiText()
        Me.Text10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.14, 0.04, 2.36, 0.2)
        Me.Text10.Guid = "f02ea08c2c154fe1965feacdad49a785"
        Me.Text10.Name = "Text10"
        AddHandler CType(Me.Text10,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text10__GetValue
        Me.Text10.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text10.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text10.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Text10.Interaction = Nothing
        Me.Text10.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text10.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text10.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.PageFooter1.Guid = Nothing
        Me.PageFooter1.Interaction = Nothing
        Me.PageHeader1 = New Stimulsoft.Report.Components.StiPageHeaderBand()
        Me.PageHeader1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0!, 1.24, 8.07, 0.45)
        Me.PageHeader1.Name = "PageHeader1"
        Me.PageHeader1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.PageHeader1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text3 = New Stimulsoft.Report.Components.StiText()
        Me.Text3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.74, 0.07, 0.2, 0.3)
        Me.Text3.Name = "Text3"
        AddHandler CType(Me.Text3,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text3__GetValue
        Me.Text3.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text3.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text3.Guid = Nothing
        Me.Text3.Interaction = Nothing
        Me.Text3.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text3.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text3.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text4 = New Stimulsoft.Report.Components.StiText()
        Me.Text4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.36, 0.1, 1.35, 0.2)
        Me.Text4.Name = "Text4"
        AddHandler CType(Me.Text4,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text4__GetValue
        Me.Text4.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text4.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text4.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text4.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text4.Guid = Nothing
        Me.Text4.Interaction = Nothing
        Me.Text4.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text4.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text4.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text5 = New Stimulsoft.Report.Components.StiText()
        Me.Text5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.1, 0.1, 0.44, 0.2)
        Me.Text5.Name = "Text5"
        AddHandler CType(Me.Text5,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text5__GetValue
        Me.Text5.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text5.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text5.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text5.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text5.Guid = Nothing
        Me.Text5.Interaction = Nothing
        Me.Text5.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text5.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text5.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text28 = New Stimulsoft.Report.Components.StiText()
        Me.Text28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.15, 0.1, 0.73, 0.2)
        Me.Text28.Name = "Text28"
        AddHandler CType(Me.Text28,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text28__GetValue
        Me.Text28.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text28.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text28.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text28.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text28.Guid = Nothing
        Me.Text28.Interaction = Nothing
        Me.Text28.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text28.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text28.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text33 = New Stimulsoft.Report.Components.StiText()
        Me.Text33.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.37, 0.1, 0.69, 0.2)
        Me.Text33.Name = "Text33"
        AddHandler CType(Me.Text33,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text33__GetValue
        Me.Text33.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text33.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text33.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text33.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text33.Guid = Nothing
        Me.Text33.Interaction = Nothing
        Me.Text33.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text33.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text33.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text18 = New Stimulsoft.Report.Components.StiText()
        Me.Text18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.54, 0.25, 0.4, 0.2)
        Me.Text18.Guid = "6f4d11e72388422f9c7efff9c7ee04f6"
        Me.Text18.Name = "Text18"
        AddHandler CType(Me.Text18,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text18__GetValue
        Me.Text18.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text18.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text18.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text18.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text18.Interaction = Nothing
        Me.Text18.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text18.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text18.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text20 = New Stimulsoft.Report.Components.StiText()
        Me.Text20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.13, 0.1, 0.69, 0.2)
        Me.Text20.Guid = "b41e074ada684b88812233e4f8bc1634"
        Me.Text20.Name = "Text20"
        AddHandler CType(Me.Text20,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text20__GetValue
        Me.Text20.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text20.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text20.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text20.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text20.Interaction = Nothing
        Me.Text20.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text20.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text20.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.EndPointPrimitive1 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.1, 0.42, 0.0!, 0.0!)
        Me.EndPointPrimitive1.Name = "EndPointPrimitive1"
        Me.EndPointPrimitive1.ReferenceToGuid = "6550361ca6ea421a9fcd85417bd59bfa"
        Me.EndPointPrimitive1.Guid = Nothing
        Me.EndPointPrimitive1.Interaction = Nothing
        Me.StartPointPrimitive2 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.03, 0.01, 0.0!, 0.0!)
        Me.StartPointPrimitive2.Name = "StartPointPrimitive2"
        Me.StartPointPrimitive2.ReferenceToGuid = "07a74cb43ab84eb8b10f28df275cb1cf"
        Me.StartPointPrimitive2.Guid = Nothing
        Me.StartPointPrimitive2.Interaction = Nothing
        Me.EndPointPrimitive2 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.03, 0.42, 0.0!, 0.0!)
        Me.EndPointPrimitive2.Name = "EndPointPrimitive2"
        Me.EndPointPrimitive2.ReferenceToGuid = "07a74cb43ab84eb8b10f28df275cb1cf"
        Me.EndPointPrimitive2.Guid = Nothing
        Me.EndPointPrimitive2.Interaction = Nothing
        Me.StartPointPrimitive3 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.63, 0.01, 0.0!, 0.0!)
        Me.StartPointPrimitive3.Name = "StartPointPrimitive3"
        Me.StartPointPrimitive3.ReferenceToGuid = "c0d69983bfcc4ec9b6b09f4857bbbc00"
        Me.StartPointPrimitive3.Guid = Nothing
        Me.StartPointPrimitive3.Interaction = Nothing
        Me.EndPointPrimitive3 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.63, 0.42, 0.0!, 0.0!)
        Me.EndPointPrimitive3.Name = "EndPointPrimitive3"
        Me.EndPointPrimitive3.ReferenceToGuid = "c0d69983bfcc4ec9b6b09f4857bbbc00"
        Me.EndPointPrimitive3.Guid = Nothing
        Me.EndPointPrimitive3.Interaction = Nothing
        Me.StartPointPrimitive4 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.27, 0.01, 0.0!, 0.0!)
        Me.StartPointPrimitive4.Name = "StartPointPrimitive4"
        Me.StartPointPrimitive4.ReferenceToGuid = "41679477599b4903b65bb60d68a12147"
        Me.StartPointPrimitive4.Guid = Nothing
        Me.StartPointPrimitive4.Interaction = Nothing
        Me.EndPointPrimitive4 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.27, 0.42, 0.0!, 0.0!)
        Me.EndPointPrimitive4.Name = "EndPointPrimitive4"
        Me.EndPointPrimitive4.ReferenceToGuid = "41679477599b4903b65bb60d68a12147"
        Me.EndPointPrimitive4.Guid = Nothing
        Me.EndPointPrimitive4.Interaction = Nothing
        Me.StartPointPrimitive6 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.09, 0.01, 0.0!, 0.0!)
        Me.StartPointPrimitive6.Name = "StartPointPrimitive6"
        Me.StartPointPrimitive6.ReferenceToGuid = "5f6284078b3445adacfc455d4862e115"
        Me.StartPointPrimitive6.Guid = Nothing
        Me.StartPointPrimitive6.Interaction = Nothing
        Me.EndPointPrimitive6 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.09, 0.42, 0.0!, 0.0!)
        Me.EndPointPrimitive6.Name = "EndPointPrimitive6"
        Me.EndPointPrimitive6.ReferenceToGuid = "5f6284078b3445adacfc455d4862e115"
        Me.EndPointPrimitive6.Guid = Nothing
        Me.EndPointPrimitive6.Interaction = Nothing
        Me.EndPointPrimitive7 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.9, 0.42, 0.0!, 0.0!)
        Me.EndPointPrimitive7.Name = "EndPointPrimitive7"
        Me.EndPointPrimitive7.ReferenceToGuid = "00b31b1ceaeb41c0ac89aaae0f071e26"
        Me.EndPointPrimitive7.Guid = Nothing
        Me.EndPointPrimitive7.Interaction = Nothing
        Me.StartPointPrimitive1 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.72, 0.01, 0.0!, 0.0!)
        Me.StartPointPrimitive1.Name = "StartPointPrimitive1"
        Me.StartPointPrimitive1.ReferenceToGuid = "6550361ca6ea421a9fcd85417bd59bfa"
        Me.StartPointPrimitive1.Guid = Nothing
        Me.StartPointPrimitive1.Interaction = Nothing
        Me.StartPointPrimitive7 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.9, 0.01, 0.0!, 0.0!)
        Me.StartPointPrimitive7.Name = "StartPointPrimitive7"
        Me.StartPointPrimitive7.ReferenceToGuid = "00b31b1ceaeb41c0ac89aaae0f071e26"
        Me.StartPointPrimitive7.Guid = Nothing
        Me.StartPointPrimitive7.Interaction = Nothing
        Me.PageHeader1.Guid = Nothing
        Me.PageHeader1.Interaction = Nothing
        Me.Text45 = New Stimulsoft.Report.Components.StiText()
        Me.Text45.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.92, 1.0!, 1.35, 0.15)
        Me.Text45.Name = "Text45"
        AddHandler CType(Me.Text45,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text45__GetValue
        Me.Text45.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text45.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text45.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text45.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Text45.Guid = Nothing
        Me.Text45.Interaction = Nothing
        Me.Text45.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text45.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text45.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.GroupHeader3 = New Stimulsoft.Report.Components.StiGroupHeaderBand()
        Me.GroupHeader3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0!, 1.99, 8.07, 0.52)
        AddHandler Me.GroupHeader3.GetValue, AddressOf Me.GroupHeader3__GetValue
        Me.GroupHeader3.Name = "GroupHeader3"
        Me.GroupHeader3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupHeader3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text22 = New Stimulsoft.Report.Components.StiText()
        Me.Text22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.5, 0.03, 4.06, 0.2)
        Me.Text22.Name = "Text22"
        AddHandler CType(Me.Text22,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text22__GetValue
        Me.Text22.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text22.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text22.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.WhiteSmoke)
        Me.Text22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Text22.Guid = Nothing
        Me.Text22.Interaction = Nothing
        Me.Text22.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text22.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text22.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text11 = New Stimulsoft.Report.Components.StiText()
        Me.Text11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.7, 0.02, 0.8, 0.2)
        Me.Text11.Name = "Text11"
        AddHandler CType(Me.Text11,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text11__GetValue
        Me.Text11.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text11.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text11.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.WhiteSmoke)
        Me.Text11.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Text11.Guid = Nothing
        Me.Text11.Interaction = Nothing
        Me.Text11.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text11.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text11.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.GroupHeader3.Guid = Nothing
        Me.GroupHeader3.Interaction = Nothing
        Me.Data1 = New Stimulsoft.Report.Components.StiDataBand()
        Me.Data1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0!, 2.81, 8.07, 0.2)
        Me.Data1.DataSourceName = "wtbl"
        Me.Data1.Name = "Data1"
        AddHandler Me.Data1.GetFilter, AddressOf Me.Data1__GetFilter
        Me.Data1.Sort = New String() {"ASC", "ID_SUBUNIT", "ASC", "NUME"}
        Me.Data1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Data1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Data1.BusinessObjectGuid = Nothing
        Me.Text2 = New Stimulsoft.Report.Components.StiText()
        Me.Text2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.14, 0.0!, 0.89, 0.2)
        Me.Text2.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text2.Name = "Text2"
        AddHandler CType(Me.Text2,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text2__GetValue
        Me.Text2.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text2.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text2.Guid = Nothing
        Me.Text2.Interaction = Nothing
        Me.Text2.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text2.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text2.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1,".",0,"",3,true,false," ")
        Me.Text2.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text8 = New Stimulsoft.Report.Components.StiText()
        Me.Text8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.75, 0.0!, 0.3, 0.2)
        Me.Text8.Name = "Text8"
        AddHandler CType(Me.Text8,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text8__GetValue
        Me.Text8.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text8.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text8.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text8.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text8.Guid = Nothing
        Me.Text8.Interaction = Nothing
        Me.Text8.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text8.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text8.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text1 = New Stimulsoft.Report.Components.StiText()
        Me.Text1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.6, 0.0!, 2.64, 0.2)
        Me.Text1.Name = "Text1"
        AddHandler CType(Me.Text1,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text1__GetValue
        Me.Text1.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text1.Guid = Nothing
        Me.Text1.Interaction = Nothing
        Me.Text1.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text1.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text1.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text9 = New Stimulsoft.Report.Components.StiText()
        Me.Text9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.13, 0.0!, 0.4, 0.2)
        Me.Text9.Name = "Text9"
        AddHandler CType(Me.Text9,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text9__GetValue
        Me.Text9.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text9.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text9.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text9.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text9.Guid = Nothing
        Me.Text9.Interaction = Nothing
        Me.Text9.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text9.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text9.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text19 = New Stimulsoft.Report.Components.StiText()
        Me.Text19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.03, 0.0!, 0.79, 0.2)
        Me.Text19.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text19.Name = "Text19"
        AddHandler CType(Me.Text19,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text19__GetValue
        Me.Text19.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text19.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text19.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text19.Guid = Nothing
        Me.Text19.Interaction = Nothing
        Me.Text19.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text19.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text19.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1,".",0," ",3,true,false," ")
        Me.Text19.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text151 = New Stimulsoft.Report.Components.StiText()
        Me.Text151.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.97, 0.01, 1.15, 0.14)
        Me.Text151.Guid = "8cffc210d8194b3a980a1efb90d8b2d1"
        Me.Text151.Name = "Text151"
        AddHandler CType(Me.Text151,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text151__GetValue
        Me.Text151.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text151.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text151.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text151.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Text151.Interaction = Nothing
        Me.Text151.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text151.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text151.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text15 = New Stimulsoft.Report.Components.StiText()
        Me.Text15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.01, 0.04, 0.23, 0.2)
        Me.Text15.Guid = "69d91d0a24b8435a951bfe54fc01f94d"
        Me.Text15.Name = "Text15"
        AddHandler CType(Me.Text15,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text15__GetValue
        Me.Text15.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text15.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text15.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text15.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text15.Interaction = Nothing
        Me.Text15.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text15.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text15.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.HorizontalLine2 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.07, 0.2, 0.87, 0.01)
        Me.HorizontalLine2.Color = System.Drawing.Color.Black
        Me.HorizontalLine2.Guid = "e27e73bf75884a93b4dcb0397547a0ae"
        Me.HorizontalLine2.Name = "HorizontalLine2"
        Me.HorizontalLine2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
        Me.HorizontalLine2.Interaction = Nothing
        Me.HorizontalLine2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
        Me.Data1.DataRelationName = Nothing
        Me.Data1.Guid = Nothing
        Me.Data1.Interaction = Nothing
        Me.Data1.MasterComponent = Nothing
        Me.GroupFooter1 = New Stimulsoft.Report.Components.StiGroupFooterBand()
        Me.GroupFooter1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0!, 3.31, 8.07, 0.49)
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupFooter1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.White)
        Me.Text12 = New Stimulsoft.Report.Components.StiText()
        Me.Text12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.7, 0.17, 1.06, 0.2)
        Me.Text12.Name = "Text12"
        AddHandler CType(Me.Text12,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text12__GetValue
        Me.Text12.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text12.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text12.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.Top, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text12.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text12.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Text12.Guid = Nothing
        Me.Text12.Interaction = Nothing
        Me.Text12.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text12.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text12.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text13 = New Stimulsoft.Report.Components.StiText()
        Me.Text13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.76, 0.17, 5.35, 0.2)
        Me.Text13.Name = "Text13"
        AddHandler CType(Me.Text13,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text13__GetValue
        Me.Text13.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text13.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.Top, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text13.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Text13.Guid = Nothing
        Me.Text13.Interaction = Nothing
        Me.Text13.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text13.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text13.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text14 = New Stimulsoft.Report.Components.StiText()
        Me.Text14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.98, 0.18, 0.84, 0.2)
        Me.Text14.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text14.Name = "Text14"
        AddHandler CType(Me.Text14,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text14__GetValue
        Me.Text14.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text14.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text14.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text14.Guid = Nothing
        Me.Text14.Interaction = Nothing
        Me.Text14.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text14.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text14.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1,".",0,"",3,true,false," ")
        Me.Text14.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text17 = New Stimulsoft.Report.Components.StiText()
        Me.Text17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.19, 0.18, 0.84, 0.2)
        Me.Text17.Guid = "6a2e85d4dd0c446e8c843f90156f5a93"
        Me.Text17.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text17.Name = "Text17"
        AddHandler CType(Me.Text17,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text17__GetValue
        Me.Text17.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text17.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text17.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text17.Interaction = Nothing
        Me.Text17.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text17.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text17.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1,".",0,"",3,true,false," ")
        Me.Text17.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text23 = New Stimulsoft.Report.Components.StiText()
        Me.Text23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.75, 0.34, 0.68, 0.15)
        Me.Text23.Name = "Text23"
        AddHandler CType(Me.Text23,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text23__GetValue
        Me.Text23.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text23.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text23.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text23.Guid = Nothing
        Me.Text23.Interaction = Nothing
        Me.Text23.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text23.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text23.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.GroupFooter1.Guid = Nothing
        Me.GroupFooter1.Interaction = Nothing
        Me.ReportSummary1 = New Stimulsoft.Report.Components.StiReportSummaryBand()
        Me.ReportSummary1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0!, 4.1, 8.07, 1.42)
        Me.ReportSummary1.Name = "ReportSummary1"
        Me.ReportSummary1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.ReportSummary1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text54 = New Stimulsoft.Report.Components.StiText()
        Me.Text54.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.7, 0.02, 1.85, 0.2)
        Me.Text54.Name = "Text54"
        AddHandler CType(Me.Text54,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text54__GetValue
        Me.Text54.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text54.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text54.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text54.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text54.Guid = Nothing
        Me.Text54.Interaction = Nothing
        Me.Text54.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text54.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text54.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text21 = New Stimulsoft.Report.Components.StiText()
        Me.Text21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.19, 0.01, 0.84, 0.2)
        Me.Text21.Guid = "cc6d450dbf784ccda743e89472f481a0"
        Me.Text21.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text21.Name = "Text21"
        AddHandler CType(Me.Text21,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text21__GetValue
        Me.Text21.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text21.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text21.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text21.Interaction = Nothing
        Me.Text21.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text21.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text21.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1,".",0,"",3,true,false," ")
        Me.Text21.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text16 = New Stimulsoft.Report.Components.StiText()
        Me.Text16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.98, 0.01, 0.84, 0.2)
        Me.Text16.Guid = "e52f9efa91594fb4b340e630229c5a19"
        Me.Text16.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text16.Name = "Text16"
        AddHandler CType(Me.Text16,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text16__GetValue
        Me.Text16.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text16.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text16.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text16.Interaction = Nothing
        Me.Text16.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text16.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text16.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1,".",0,"",3,true,false," ")
        Me.Text16.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text24 = New Stimulsoft.Report.Components.StiText()
        Me.Text24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.75, 0.2, 0.39, 0.15)
        Me.Text24.Guid = "706c415fc8e74247ab6713863f7b8d31"
        Me.Text24.Name = "Text24"
        AddHandler CType(Me.Text24,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text24__GetValue
        Me.Text24.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text24.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text24.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text24.Interaction = Nothing
        Me.Text24.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text24.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text24.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text154 = New Stimulsoft.Report.Components.StiText()
        Me.Text154.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.37, 0.54, 3.83, 0.18)
        Me.Text154.Guid = "0fcfa31e75be4568b3e303e4f7e985b3"
        Me.Text154.Name = "Text154"
        AddHandler CType(Me.Text154,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text154__GetValue
        Me.Text154.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text154.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text154.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text154.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text154.Interaction = Nothing
        Me.Text154.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text154.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text154.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text25 = New Stimulsoft.Report.Components.StiText()
        Me.Text25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.24, 0.54, 3.83, 0.18)
        Me.Text25.Guid = "d4af01fa276c49b4b6932f0e9bd1b8c5"
        Me.Text25.Name = "Text25"
        AddHandler CType(Me.Text25,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text25__GetValue
        Me.Text25.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text25.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text25.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text25.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text25.Interaction = Nothing
        Me.Text25.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text25.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text25.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text26 = New Stimulsoft.Report.Components.StiText()
        Me.Text26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.38, 1.12, 3.79, 0.18)
        Me.Text26.Guid = "bac560f1fa3b4fcaae96c52951d552f9"
        Me.Text26.Name = "Text26"
        AddHandler CType(Me.Text26,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text26__GetValue
        Me.Text26.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text26.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text26.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text26.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text26.Interaction = Nothing
        Me.Text26.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text26.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text26.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text27 = New Stimulsoft.Report.Components.StiText()
        Me.Text27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.23, 1.12, 3.83, 0.18)
        Me.Text27.Guid = "868476b889714304a67e6e4ba055e388"
        Me.Text27.Name = "Text27"
        AddHandler CType(Me.Text27,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text27__GetValue
        Me.Text27.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text27.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text27.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text27.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text27.Interaction = Nothing
        Me.Text27.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text27.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text27.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.ReportSummary1.Guid = Nothing
        Me.ReportSummary1.Interaction = Nothing
        Me.Rectangle1 = New Stimulsoft.Report.Components.StiRectanglePrimitive()
        Me.Rectangle1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.72, 1.25, 6.38, 0.41)
        Me.Rectangle1.Color = System.Drawing.Color.Black
        Me.Rectangle1.Guid = "6550361ca6ea421a9fcd85417bd59bfa"
        Me.Rectangle1.Name = "Rectangle1"
        Me.Rectangle1.Interaction = Nothing
        Me.VerticalLine1 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.03, 1.25, 0.01, 0.41)
        Me.VerticalLine1.Color = System.Drawing.Color.Black
        Me.VerticalLine1.Guid = "07a74cb43ab84eb8b10f28df275cb1cf"
        Me.VerticalLine1.Name = "VerticalLine1"
        Me.VerticalLine1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
        Me.VerticalLine1.Interaction = Nothing
        Me.VerticalLine1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
        Me.VerticalLine2 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.63, 1.25, 0.01, 0.41)
        Me.VerticalLine2.Color = System.Drawing.Color.Black
        Me.VerticalLine2.Guid = "c0d69983bfcc4ec9b6b09f4857bbbc00"
        Me.VerticalLine2.Name = "VerticalLine2"
        Me.VerticalLine2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
        Me.VerticalLine2.Interaction = Nothing
        Me.VerticalLine2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
        Me.VerticalLine3 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.27, 1.25, 0.01, 0.41)
        Me.VerticalLine3.Color = System.Drawing.Color.Black
        Me.VerticalLine3.Guid = "41679477599b4903b65bb60d68a12147"
        Me.VerticalLine3.Name = "VerticalLine3"
        Me.VerticalLine3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
        Me.VerticalLine3.Interaction = Nothing
        Me.VerticalLine3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
        Me.VerticalLine5 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.09, 1.25, 0.01, 0.41)
        Me.VerticalLine5.Color = System.Drawing.Color.Black
        Me.VerticalLine5.Guid = "5f6284078b3445adacfc455d4862e115"
        Me.VerticalLine5.Name = "VerticalLine5"
        Me.VerticalLine5.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
        Me.VerticalLine5.Interaction = Nothing
        Me.VerticalLine5.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
        Me.VerticalLine6 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.9, 1.25, 0.01, 0.41)
        Me.VerticalLine6.Color = System.Drawing.Color.Black
        Me.VerticalLine6.Guid = "00b31b1ceaeb41c0ac89aaae0f071e26"
        Me.VerticalLine6.Name = "VerticalLine6"
        Me.VerticalLine6.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
        Me.VerticalLine6.Interaction = Nothing
        Me.VerticalLine6.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
        Me.Page1.ExcelSheetValue = Nothing
        Me.Page1.Interaction = Nothing
        Me.Page1.Margins = New Stimulsoft.Report.Components.StiMargins(0.1, 0.1, 0.0!, 0.1)
        Me.Page1_Watermark = New Stimulsoft.Report.Components.StiWatermark()
        Me.Page1_Watermark.Font = New System.Drawing.Font("Arial", 100.0!)
        Me.Page1_Watermark.Image = Nothing
        Me.Page1_Watermark.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(50, 0, 0, 0))
        Me.Statav_PrinterSettings = New Stimulsoft.Report.Print.StiPrinterSettings()
        Me.PrinterSettings = Me.Statav_PrinterSettings
        Me.Page1.Report = Me
        Me.Page1.Watermark = Me.Page1_Watermark
        Me.ReportTitle1.Page = Me.Page1
        Me.ReportTitle1.Parent = Me.Page1
        Me.Text7.Page = Me.Page1
        Me.Text7.Parent = Me.ReportTitle1
        Me.Text46.Page = Me.Page1
        Me.Text46.Parent = Me.ReportTitle1
        Me.Text47.Page = Me.Page1
        Me.Text47.Parent = Me.ReportTitle1
        Me.PageFooter1.Page = Me.Page1
        Me.PageFooter1.Parent = Me.Page1
        Me.Text44.Page = Me.Page1
        Me.Text44.Parent = Me.PageFooter1
        Me.Text10.Page = Me.Page1
        Me.Text10.Parent = Me.PageFooter1
        Me.PageHeader1.Page = Me.Page1
        Me.PageHeader1.Parent = Me.Page1
        Me.Text3.Page = Me.Page1
        Me.Text3.Parent = Me.PageHeader1
        Me.Text4.Page = Me.Page1
        Me.Text4.Parent = Me.PageHeader1
        Me.Text5.Page = Me.Page1
        Me.Text5.Parent = Me.PageHeader1
        Me.Text28.Page = Me.Page1
        Me.Text28.Parent = Me.PageHeader1
        Me.Text33.Page = Me.Page1
        Me.Text33.Parent = Me.PageHeader1
        Me.Text18.Page = Me.Page1
        Me.Text18.Parent = Me.PageHeader1
        Me.Text20.Page = Me.Page1
        Me.Text20.Parent = Me.PageHeader1
        Me.EndPointPrimitive1.Page = Me.Page1
        Me.EndPointPrimitive1.Parent = Me.PageHeader1
        Me.StartPointPrimitive2.Page = Me.Page1
        Me.StartPointPrimitive2.Parent = Me.PageHeader1
        Me.EndPointPrimitive2.Page = Me.Page1
        Me.EndPointPrimitive2.Parent = Me.PageHeader1
        Me.StartPointPrimitive3.Page = Me.Page1
        Me.StartPointPrimitive3.Parent = Me.PageHeader1
        Me.EndPointPrimitive3.Page = Me.Page1
        Me.EndPointPrimitive3.Parent = Me.PageHeader1
        Me.StartPointPrimitive4.Page = Me.Page1
        Me.StartPointPrimitive4.Parent = Me.PageHeader1
        Me.EndPointPrimitive4.Page = Me.Page1
        Me.EndPointPrimitive4.Parent = Me.PageHeader1
        Me.StartPointPrimitive6.Page = Me.Page1
        Me.StartPointPrimitive6.Parent = Me.PageHeader1
        Me.EndPointPrimitive6.Page = Me.Page1
        Me.EndPointPrimitive6.Parent = Me.PageHeader1
        Me.EndPointPrimitive7.Page = Me.Page1
        Me.EndPointPrimitive7.Parent = Me.PageHeader1
        Me.StartPointPrimitive1.Page = Me.Page1
        Me.StartPointPrimitive1.Parent = Me.PageHeader1
        Me.StartPointPrimitive7.Page = Me.Page1
        Me.StartPointPrimitive7.Parent = Me.PageHeader1
        Me.Text45.Page = Me.Page1
        Me.Text45.Parent = Me.Page1
        Me.GroupHeader3.Page = Me.Page1
        Me.GroupHeader3.Parent = Me.Page1
        Me.Text22.Page = Me.Page1
        Me.Text22.Parent = Me.GroupHeader3
        Me.Text11.Page = Me.Page1
        Me.Text11.Parent = Me.GroupHeader3
        Me.Data1.Page = Me.Page1
        Me.Data1.Parent = Me.Page1
        Me.Text2.Page = Me.Page1
        Me.Text2.Parent = Me.Data1
        Me.Text8.Page = Me.Page1
        Me.Text8.Parent = Me.Data1
        Me.Text1.Page = Me.Page1
        Me.Text1.Parent = Me.Data1
        Me.Text9.Page = Me.Page1
        Me.Text9.Parent = Me.Data1
        Me.Text19.Page = Me.Page1
        Me.Text19.Parent = Me.Data1
        Me.Text151.Page = Me.Page1
        Me.Text151.Parent = Me.Data1
        Me.Text15.Page = Me.Page1
        Me.Text15.Parent = Me.Data1
        Me.HorizontalLine2.Page = Me.Page1
        Me.HorizontalLine2.Parent = Me.Data1
        Me.GroupFooter1.Page = Me.Page1
        Me.GroupFooter1.Parent = Me.Page1
        Me.Text12.Page = Me.Page1
        Me.Text12.Parent = Me.GroupFooter1
        Me.Text13.Page = Me.Page1
        Me.Text13.Parent = Me.GroupFooter1
        Me.InitializeComponent2()
    End Sub

    Public Sub InitializeComponent2()
        Me.Text14.Page = Me.Page1
        Me.Text14.Parent = Me.GroupFooter1
        Me.Text17.Page = Me.Page1
        Me.Text17.Parent = Me.GroupFooter1
        Me.Text23.Page = Me.Page1
        Me.Text23.Parent = Me.GroupFooter1
        Me.ReportSummary1.Page = Me.Page1
        Me.ReportSummary1.Parent = Me.Page1
        Me.Text54.Page = Me.Page1
        Me.Text54.Parent = Me.ReportSummary1
        Me.Text21.Page = Me.Page1
        Me.Text21.Parent = Me.ReportSummary1
        Me.Text16.Page = Me.Page1
        Me.Text16.Parent = Me.ReportSummary1
        Me.Text24.Page = Me.Page1
        Me.Text24.Parent = Me.ReportSummary1
        Me.Text154.Page = Me.Page1
        Me.Text154.Parent = Me.ReportSummary1
        Me.Text25.Page = Me.Page1
        Me.Text25.Parent = Me.ReportSummary1
        Me.Text26.Page = Me.Page1
        Me.Text26.Parent = Me.ReportSummary1
        Me.Text27.Page = Me.Page1
        Me.Text27.Parent = Me.ReportSummary1
        Me.Rectangle1.Page = Me.Page1
        Me.Rectangle1.Parent = Me.Page1
        Me.VerticalLine1.Page = Me.Page1
        Me.VerticalLine1.Parent = Me.Page1
        Me.VerticalLine2.Page = Me.Page1
        Me.VerticalLine2.Parent = Me.Page1
        Me.VerticalLine3.Page = Me.Page1
        Me.VerticalLine3.Parent = Me.Page1
        Me.VerticalLine5.Page = Me.Page1
        Me.VerticalLine5.Parent = Me.Page1
        Me.VerticalLine6.Page = Me.Page1
        Me.VerticalLine6.Parent = Me.Page1
        AddHandler Me.GroupHeader3.BeginRender, AddressOf Me.GroupHeader3__BeginRender
        AddHandler Me.GroupHeader3.EndRender, AddressOf Me.GroupHeader3__EndRender
        AddHandler Me.Data1.BeginRender, AddressOf Me.Data1__BeginRender
        AddHandler Me.Data1.EndRender, AddressOf Me.Data1__EndRender
        AddHandler Me.Data1.Rendering, AddressOf Me.Data1__Rendering
        AddHandler Me.EndRender, AddressOf Me.StatavWordsToEnd__EndRender
        Me.AggregateFunctions = New Object() {Me.Text14_Sum, Me.Text17_Sum, Me.Text21_Sum, Me.Text16_Sum}
        Me.ReportTitle1.Components.Clear()
        Me.ReportTitle1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text7, Me.Text46, Me.Text47})
        Me.PageFooter1.Components.Clear()
        Me.PageFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text44, Me.Text10})
        Me.PageHeader1.Components.Clear()
        Me.PageHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text3, Me.Text4, Me.Text5, Me.Text28, Me.Text33, Me.Text18, Me.Text20, Me.EndPointPrimitive1, Me.StartPointPrimitive2, Me.EndPointPrimitive2, Me.StartPointPrimitive3, Me.EndPointPrimitive3, Me.StartPointPrimitive4, Me.EndPointPrimitive4, Me.StartPointPrimitive6, Me.EndPointPrimitive6, Me.EndPointPrimitive7, Me.StartPointPrimitive1, Me.StartPointPrimitive7})
        Me.GroupHeader3.Components.Clear()
        Me.GroupHeader3.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text22, Me.Text11})
        Me.Data1.Components.Clear()
        Me.Data1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text2, Me.Text8, Me.Text1, Me.Text9, Me.Text19, Me.Text151, Me.Text15, Me.HorizontalLine2})
        Me.GroupFooter1.Components.Clear()
        Me.GroupFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text12, Me.Text13, Me.Text14, Me.Text17, Me.Text23})
        Me.ReportSummary1.Components.Clear()
        Me.ReportSummary1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text54, Me.Text21, Me.Text16, Me.Text24, Me.Text154, Me.Text25, Me.Text26, Me.Text27})
        Me.Page1.Components.Clear()
        Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.ReportTitle1, Me.PageFooter1, Me.PageHeader1, Me.Text45, Me.GroupHeader3, Me.Data1, Me.GroupFooter1, Me.ReportSummary1, Me.Rectangle1, Me.VerticalLine1, Me.VerticalLine2, Me.VerticalLine3, Me.VerticalLine5, Me.VerticalLine6})
        Me.Pages.Clear()
        Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})
        DirectCast(Me.wtbl, Stimulsoft.Report.Dictionary.StiDataSource).Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("MARCA", "MARCA", "MARCA", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("NUME", "NUME", "NUME", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_SUBUNIT", "ID_SUBUNIT", "ID_SUBUNIT", GetType(Long)), New Stimulsoft.Report.Dictionary.StiDataColumn("DEN_UNIT", "DEN_UNIT", "DEN_UNIT", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("SUMA", "SUMA", "SUMA", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("SUMA_CARD", "SUMA_CARD", "SUMA_CARD", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("ALES", "ALES", "ALES", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID", "ID", "ID", GetType(Long))})
        Me.DataSources.Add(Me.wtbl)
    End Sub

    ''' <summary>
    ''' Typed accessors for the current row of "wtbl". Each one converts the raw column value to the
    ''' declared type through StiReport.ChangeType.
    ''' </summary>
    Public Class wtblDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        ''' <summary>
        ''' The second argument is passed as the source's alias, which is also "wtbl".
        ''' </summary>
        Public Sub New()
            ' The name "wtbl" must match Data1.DataSourceName, or the band finds no rows.
            MyBase.New("wtbl", "wtbl")
        End Sub

        Public Overridable ReadOnly Property MARCA As String
            Get
                ' Each accessor reads the column by name from the current row, so renaming a
                ' column in the data must be matched here and in the column list in
                ' InitializeComponent2.
                Return CType(StiReport.ChangeType(Me("MARCA"), GetType(String), true), String)
            End Get
        End Property

        Public Overridable ReadOnly Property NUME As String
            Get
                Return CType(StiReport.ChangeType(Me("NUME"), GetType(String), true), String)
            End Get
        End Property

        Public Overridable ReadOnly Property ID_SUBUNIT As Long
            Get
                ' Read as Long by both the group condition and the sort on Data1.
                Return CType(StiReport.ChangeType(Me("ID_SUBUNIT"), GetType(Long), true), Long)
            End Get
        End Property

        Public Overridable ReadOnly Property DEN_UNIT As String
            Get
                Return CType(StiReport.ChangeType(Me("DEN_UNIT"), GetType(String), true), String)
            End Get
        End Property

        Public Overridable ReadOnly Property SUMA As Decimal
            Get
                ' Read as Decimal, which is what the StiSumDecimalFunctionService accumulators
                ' receive in Data1__Rendering.
                Return CType(StiReport.ChangeType(Me("SUMA"), GetType(Decimal), true), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property SUMA_CARD As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("SUMA_CARD"), GetType(Decimal), true), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property ALES As Integer
            Get
                ' ALES is an Integer here but is converted again to Decimal in Data1__GetFilter
                ' before the comparison with 1.
                Return CType(StiReport.ChangeType(Me("ALES"), GetType(Integer), true), Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property ID As Long
            Get
                ' Data1__GetFilter drops rows whose ID is 0.
                Return CType(StiReport.ChangeType(Me("ID"), GetType(Long), true), Long)
            End Get
        End Property
    End Class
End Class
