' Builds a twelve-month cash flow statement on top of the Stimulsoft report engine. Heading texts
' show a company name, fiscal code, period and timestamp read from public string fields, and
' twelve fixed month labels head the monthly columns. Each detail row prints a description and
' twelve monthly amounts from the current wtbl row, and rows are grouped by wtbl.TIP.
' GroupHeaderBand1__BeginRender resets twelve Sum aggregators so each group's TOTAL line adds up
' only that group's SUMASEMN1 to SUMASEMN12 values. Totals and the page counter are emitted as
' "#%#" placeholders with StoreToPrinted set, and their matching _GetValue_End functions return
' the final formatted strings.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Base.Localization
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components

Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport
    Public var_lunaRO As String
    Public var_an As String
    ''' <summary>
    ''' Company name printed by Text46; the handler reads it each time that text is evaluated, so it
    ''' has to hold its value before rendering starts.
    ''' </summary>
    Public var_densoc As String
    ''' <summary>
    ''' Fiscal code that Text47 appends after the fixed "Cod fiscal : " prefix.
    ''' </summary>
    Public var_cf As String
    ''' <summary>
    ''' Period text that Text55 prints unchanged apart from the string conversion.
    ''' </summary>
    Public var_perioada As String
    Public var_titlu As String
    ''' <summary>
    ''' Date and time text printed by Text20; this class only converts it to string, so any date
    ''' formatting has to be applied before it is assigned.
    ''' </summary>
    Public w_dataOra As String
    Public wSemnat1 As String
    Public wSemnat2 As String
    Public wSemnat3 As String
    Public Page1 As Stimulsoft.Report.Components.StiPage
    Public ReportTitle1 As Stimulsoft.Report.Components.StiReportTitleBand
    Public Text2 As Stimulsoft.Report.Components.StiText
    Public Text46 As Stimulsoft.Report.Components.StiText
    Public Text27 As Stimulsoft.Report.Components.StiText
    Public Text47 As Stimulsoft.Report.Components.StiText
    Public Text55 As Stimulsoft.Report.Components.StiText
    Public PageFooter1 As Stimulsoft.Report.Components.StiPageFooterBand
    Public Text50 As Stimulsoft.Report.Components.StiText
    Public Text51 As Stimulsoft.Report.Components.StiText
    Public PageHeader1 As Stimulsoft.Report.Components.StiPageHeaderBand
    Public Text4 As Stimulsoft.Report.Components.StiText
    Public Text6 As Stimulsoft.Report.Components.StiText
    Public Text8 As Stimulsoft.Report.Components.StiText
    Public Text9 As Stimulsoft.Report.Components.StiText
    Public Text7 As Stimulsoft.Report.Components.StiText
    Public Text23 As Stimulsoft.Report.Components.StiText
    Public Text24 As Stimulsoft.Report.Components.StiText
    Public Text25 As Stimulsoft.Report.Components.StiText
    Public Text26 As Stimulsoft.Report.Components.StiText
    Public Text28 As Stimulsoft.Report.Components.StiText
    Public Text29 As Stimulsoft.Report.Components.StiText
    Public Text3 As Stimulsoft.Report.Components.StiText
    Public Text11 As Stimulsoft.Report.Components.StiText
    Public HorizontalLine5 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLine1 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive1 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive1 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive2 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive2 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive6 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive6 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive8 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive8 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive11 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive11 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive13 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive13 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive3 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive3 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive4 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive4 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive7 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive9 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive10 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive12 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive12 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive10 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive9 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive7 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive5 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive5 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive14 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive14 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public Text20 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Starts a new group whenever the value from GroupHeaderBand1__GetValue (wtbl.TIP) changes,
    ''' and its BeginRender handler restarts the twelve totals.
    ''' </summary>
    Public GroupHeaderBand1 As Stimulsoft.Report.Components.StiGroupHeaderBand
    Public Text22 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Detail band named in every Sum(Data1, ...) placeholder, so each row this band prints is
    ''' added to all twelve aggregators.
    ''' </summary>
    Public Data1 As Stimulsoft.Report.Components.StiDataBand
    Public Text1 As Stimulsoft.Report.Components.StiText
    Public Text66 As Stimulsoft.Report.Components.StiText
    Public Text5 As Stimulsoft.Report.Components.StiText
    Public Text10 As Stimulsoft.Report.Components.StiText
    Public Text12 As Stimulsoft.Report.Components.StiText
    Public Text13 As Stimulsoft.Report.Components.StiText
    Public Text14 As Stimulsoft.Report.Components.StiText
    Public Text15 As Stimulsoft.Report.Components.StiText
    Public Text16 As Stimulsoft.Report.Components.StiText
    Public Text17 As Stimulsoft.Report.Components.StiText
    Public Text18 As Stimulsoft.Report.Components.StiText
    Public Text19 As Stimulsoft.Report.Components.StiText
    Public Text21 As Stimulsoft.Report.Components.StiText
    Public GroupFooter1 As Stimulsoft.Report.Components.StiGroupFooterBand
    Public Text30 As Stimulsoft.Report.Components.StiText
    Public Text31 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Decimal sum aggregator behind Text31; every pair TextN and TextN_Sum for N from 31 to 42
    ''' follows the same pattern, one pair per month column.
    ''' </summary>
    Public Text31_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text32 As Stimulsoft.Report.Components.StiText
    Public Text32_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text33 As Stimulsoft.Report.Components.StiText
    Public Text33_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text34 As Stimulsoft.Report.Components.StiText
    Public Text34_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text35 As Stimulsoft.Report.Components.StiText
    Public Text35_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text36 As Stimulsoft.Report.Components.StiText
    Public Text36_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text37 As Stimulsoft.Report.Components.StiText
    Public Text37_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text38 As Stimulsoft.Report.Components.StiText
    Public Text38_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text39 As Stimulsoft.Report.Components.StiText
    Public Text39_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text40 As Stimulsoft.Report.Components.StiText
    Public Text40_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text41 As Stimulsoft.Report.Components.StiText
    Public Text41_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text42 As Stimulsoft.Report.Components.StiText
    Public Text42_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text43 As Stimulsoft.Report.Components.StiText
    Public HorizontalLinePrimitive1 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public ReportSummary1 As Stimulsoft.Report.Components.StiReportSummaryBand
    Public VerticalLine1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine6 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine8 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine11 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine13 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine3 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine4 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine7 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine9 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine10 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine12 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public Page1_Watermark As Stimulsoft.Report.Components.StiWatermark
    Public Report_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings
    ''' <summary>
    ''' Current-row view of the data source: TIP, DEN_TIP, DENUMIRE, SUMA1 to SUMA12 and SUMASEMN1
    ''' to SUMASEMN12 are read from whichever row the engine is positioned on when a handler runs.
    ''' </summary>
    Public wtbl As wtblDataSource

    ''' <summary>
    ''' InitializeComponent has to run first, because every handler below dereferences component
    ''' fields such as Text1 or Text31_Sum and would fail on Nothing otherwise.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Fixed label text; it does not depend on any data or field.
    ''' </summary>
    Public Sub Text2__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "AN"
    End Sub

    ''' <summary>
    ''' Converts the company name to text through the report's ToString helper, with the sender
    ''' component passed along.
    ''' </summary>
    Public Sub Text46__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.var_densoc, True)
    End Sub

    Public Sub Text27__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "CASH FLOW"
    End Sub

    ''' <summary>
    ''' Prefixes the fiscal code with a fixed caption, so var_cf = "X1" prints "Cod fiscal : X1".
    ''' </summary>
    Public Sub Text47__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cod fiscal : " & ToString(sender, Me.var_cf, True)
    End Sub

    Public Sub Text55__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.var_perioada, True)
    End Sub

    ''' <summary>
    ''' The page total is not known while pages are still being laid out, so a "#%#" placeholder is
    ''' stored into the printed page and the final text comes from Text50_GetValue_End.
    ''' </summary>
    Public Sub Text50__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#pagina {PageNumber} din {TotalPageCount}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Builds the finished footer from the engine's page counters, so page 2 of a 5-page result
    ''' reads "pagina 2 din 5".
    ''' </summary>
    Public Function Text50_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return "pagina " & ToString(sender, Me.PageNumber, True) & " din " & ToString(sender, Me.TotalPageCount, True)
    End Function

    ''' <summary>
    ''' Fixed credit line with no data dependency.
    ''' </summary>
    Public Sub Text51__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "(c) Vendor S.R.L.   www.vendor.example"
    End Sub

    ''' <summary>
    ''' The twelve month labels run from January to December, but their field numbers do not follow
    ''' month order (Text7 is March, Text8 is July, Text3 is December), so when editing, find a
    ''' month by the text it returns, not by its field name.
    ''' </summary>
    Public Sub Text4__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Ianuarie"
    End Sub

    Public Sub Text6__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Februarie"
    End Sub

    Public Sub Text8__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Iulie"
    End Sub

    Public Sub Text9__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "August"
    End Sub

    Public Sub Text7__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Martie"
    End Sub

    Public Sub Text23__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Aprilie"
    End Sub

    Public Sub Text24__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Mai"
    End Sub

    Public Sub Text25__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Septembrie"
    End Sub

    Public Sub Text26__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Noiembrie"
    End Sub

    Public Sub Text28__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Iunie"
    End Sub

    Public Sub Text29__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Octombrie"
    End Sub

    ''' <summary>
    ''' December's label sits on the lowest-numbered text field even though it is the last month.
    ''' </summary>
    Public Sub Text3__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Decembrie"
    End Sub

    ''' <summary>
    ''' Fixed column heading text.
    ''' </summary>
    Public Sub Text11__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "EXPLICATII"
    End Sub

    ''' <summary>
    ''' Prints the caller-supplied timestamp as text.
    ''' </summary>
    Public Sub Text20__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.w_dataOra, True)
    End Sub

    ''' <summary>
    ''' Group condition: consecutive rows with equal TIP values stay in one group, and a change of
    ''' TIP closes the current group and opens a new one.
    ''' </summary>
    Public Sub GroupHeaderBand1__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        e.Value = wtbl.TIP
    End Sub

    ''' <summary>
    ''' Group caption taken from DEN_TIP of the row that opens the group.
    ''' </summary>
    Public Sub Text22__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.wtbl.DEN_TIP, True)
    End Sub

    ''' <summary>
    ''' Monthly amount pipeline: the raw SUMA1 value goes through CheckExcelValue and then through
    ''' Text1's own TextFormat, so changing that component's format changes what this returns.
    ''' </summary>
    Public Sub Text1__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = CType(Me.Text1.TextFormat.Format(Me.CheckExcelValue(sender, Me.wtbl.SUMA1)), String)
    End Sub

    ''' <summary>
    ''' Row description taken from DENUMIRE of the current row.
    ''' </summary>
    Public Sub Text66__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.wtbl.DENUMIRE, True)
    End Sub

    ''' <summary>
    ''' Same pipeline for SUMA2; the handlers that follow map Text10 to SUMA3, Text12 to Text19 to
    ''' SUMA4 to SUMA11, and Text21 to SUMA12, each formatted with its own component's TextFormat.
    ''' </summary>
    Public Sub Text5__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = CType(Me.Text5.TextFormat.Format(Me.CheckExcelValue(sender, Me.wtbl.SUMA2)), String)
    End Sub

    Public Sub Text10__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = CType(Me.Text10.TextFormat.Format(Me.CheckExcelValue(sender, Me.wtbl.SUMA3)), String)
    End Sub

    Public Sub Text12__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = CType(Me.Text12.TextFormat.Format(Me.CheckExcelValue(sender, Me.wtbl.SUMA4)), String)
    End Sub

    Public Sub Text13__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = CType(Me.Text13.TextFormat.Format(Me.CheckExcelValue(sender, Me.wtbl.SUMA5)), String)
    End Sub

    Public Sub Text14__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = CType(Me.Text14.TextFormat.Format(Me.CheckExcelValue(sender, Me.wtbl.SUMA6)), String)
    End Sub

    Public Sub Text15__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = CType(Me.Text15.TextFormat.Format(Me.CheckExcelValue(sender, Me.wtbl.SUMA7)), String)
    End Sub

    Public Sub Text16__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = CType(Me.Text16.TextFormat.Format(Me.CheckExcelValue(sender, Me.wtbl.SUMA8)), String)
    End Sub

    Public Sub Text17__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = CType(Me.Text17.TextFormat.Format(Me.CheckExcelValue(sender, Me.wtbl.SUMA9)), String)
    End Sub

    Public Sub Text18__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = CType(Me.Text18.TextFormat.Format(Me.CheckExcelValue(sender, Me.wtbl.SUMA10)), String)
    End Sub

    ''' <summary>
    ''' Eleventh month amount; Text20 is skipped in this sequence because it holds the timestamp.
    ''' </summary>
    Public Sub Text19__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = CType(Me.Text19.TextFormat.Format(Me.CheckExcelValue(sender, Me.wtbl.SUMA11)), String)
    End Sub

    ''' <summary>
    ''' Twelfth and last monthly amount of the detail row.
    ''' </summary>
    Public Sub Text21__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = CType(Me.Text21.TextFormat.Format(Me.CheckExcelValue(sender, Me.wtbl.SUMA12)), String)
    End Sub

    ''' <summary>
    ''' Fixed caption for the group totals line.
    ''' </summary>
    Public Sub Text30__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL"
    End Sub

    ''' <summary>
    ''' Stores a placeholder naming band Data1 and column SUMASEMN1, so the January total sums
    ''' SUMASEMN1 rather than the SUMA1 value printed on each row; the finished figure comes from
    ''' Text31_GetValue_End.
    ''' </summary>
    Public Sub Text31__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.SUMASEMN1)}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Reads the aggregator, forces its result to Decimal through ChangeType, and formats it with
    ''' Text31's TextFormat. For example, a group whose rows carry SUMASEMN1 values of 100.50 and
    ''' -20.25 gives 80.25 before formatting.
    ''' </summary>
    Public Function Text31_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return CType(Me.Text31.TextFormat.Format(Me.CheckExcelValue(sender, CType(Me.ChangeType(Me.Text31_Sum.GetValue, GetType(Decimal), True), Decimal))), String)
    End Function

    ''' <summary>
    ''' February total, built the same way as Text31 but over SUMASEMN2 and resolved by
    ''' Text32_GetValue_End.
    ''' </summary>
    Public Sub Text32__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.SUMASEMN2)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text32_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return CType(Me.Text32.TextFormat.Format(Me.CheckExcelValue(sender, CType(Me.ChangeType(Me.Text32_Sum.GetValue, GetType(Decimal), True), Decimal))), String)
    End Function

    Public Sub Text33__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.SUMASEMN3)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text33_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return CType(Me.Text33.TextFormat.Format(Me.CheckExcelValue(sender, CType(Me.ChangeType(Me.Text33_Sum.GetValue, GetType(Decimal), True), Decimal))), String)
    End Function

    Public Sub Text34__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.SUMASEMN4)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text34_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return CType(Me.Text34.TextFormat.Format(Me.CheckExcelValue(sender, CType(Me.ChangeType(Me.Text34_Sum.GetValue, GetType(Decimal), True), Decimal))), String)
    End Function

    Public Sub Text35__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.SUMASEMN5)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text35_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return CType(Me.Text35.TextFormat.Format(Me.CheckExcelValue(sender, CType(Me.ChangeType(Me.Text35_Sum.GetValue, GetType(Decimal), True), Decimal))), String)
    End Function

    Public Sub Text36__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.SUMASEMN6)}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' June total, resolved the same way from Text36_Sum and formatted with Text36's own format.
    ''' </summary>
    Public Function Text36_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return CType(Me.Text36.TextFormat.Format(Me.CheckExcelValue(sender, CType(Me.ChangeType(Me.Text36_Sum.GetValue, GetType(Decimal), True), Decimal))), String)
    End Function

    Public Sub Text37__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.SUMASEMN7)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text37_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return CType(Me.Text37.TextFormat.Format(Me.CheckExcelValue(sender, CType(Me.ChangeType(Me.Text37_Sum.GetValue, GetType(Decimal), True), Decimal))), String)
    End Function

    Public Sub Text38__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.SUMASEMN8)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text38_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return CType(Me.Text38.TextFormat.Format(Me.CheckExcelValue(sender, CType(Me.ChangeType(Me.Text38_Sum.GetValue, GetType(Decimal), True), Decimal))), String)
    End Function

    Public Sub Text39__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.SUMASEMN9)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text39_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return CType(Me.Text39.TextFormat.Format(Me.CheckExcelValue(sender, CType(Me.ChangeType(Me.Text39_Sum.GetValue, GetType(Decimal), True), Decimal))), String)
    End Function

    Public Sub Text40__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.SUMASEMN10)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text40_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return CType(Me.Text40.TextFormat.Format(Me.CheckExcelValue(sender, CType(Me.ChangeType(Me.Text40_Sum.GetValue, GetType(Decimal), True), Decimal))), String)
    End Function

    Public Sub Text41__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.SUMASEMN11)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text41_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return CType(Me.Text41.TextFormat.Format(Me.CheckExcelValue(sender, CType(Me.ChangeType(Me.Text41_Sum.GetValue, GetType(Decimal), True), Decimal))), String)
    End Function

    ''' <summary>
    ''' Last month's total placeholder, over SUMASEMN12.
    ''' </summary>
    Public Sub Text42__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.SUMASEMN12)}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Resolves the December total from Text42_Sum with the same Decimal conversion and formatting
    ''' as the other eleven totals.
    ''' </summary>
    Public Function Text42_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return CType(Me.Text42.TextFormat.Format(Me.CheckExcelValue(sender, CType(Me.ChangeType(Me.Text42_Sum.GetValue, GetType(Decimal), True), Decimal))), String)
    End Function

    ''' <summary>
    ''' Shows the same group description as Text22, read from whichever wtbl row is current when
    ''' this text is rendered.
    ''' </summary>
    Public Sub Text43__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.wtbl.DEN_TIP, True)
    End Sub

    ''' <summary>
    ''' Runs as each group starts. Resetting the aggregators here keeps the totals per group: if
    ''' group A's rows give 10 and 5, its total is 15, and without Init a following group B with a
    ''' single row of 7 would show 22.
    ''' </summary>
    Public Sub GroupHeaderBand1__BeginRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Text31_Sum.Init()
        ' After its aggregator restarts, the matching text's value is emptied so nothing from the
        ' previous group is kept; this reset-then-clear order repeats for each of the twelve total
        ' columns.
        DirectCast(Me.Text31, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Me.Text32_Sum.Init()
        DirectCast(Me.Text32, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Me.Text33_Sum.Init()
        DirectCast(Me.Text33, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Me.Text34_Sum.Init()
        DirectCast(Me.Text34, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Me.Text35_Sum.Init()
        DirectCast(Me.Text35, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Me.Text36_Sum.Init()
        DirectCast(Me.Text36, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Me.Text37_Sum.Init()
        DirectCast(Me.Text37, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Me.Text38_Sum.Init()
        DirectCast(Me.Text38, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Me.Text39_Sum.Init()
        DirectCast(Me.Text39, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Me.Text40_Sum.Init()
        DirectCast(Me.Text40, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Me.Text41_Sum.Init()
        DirectCast(Me.Text41, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Me.Text42_Sum.Init()
        ' Resets the last pair, for the December total.
        DirectCast(Me.Text42, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
    End Sub
End Class
