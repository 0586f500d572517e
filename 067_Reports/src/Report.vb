' Builds a Stimulsoft report by deriving from StiReport and exposing its page, bands, text boxes,
' line primitives, total accumulators, watermark, printer settings and data source as public
' fields. The constructor runs InitializeComponent. While rendering, the engine calls the
' TextNN__GetValue handlers to fill single text boxes with fixed captions, the report's Time, or
' the public string and Boolean fields declared first. Those fields are read only when a handler
' runs, so a caller sets them on the instance before rendering. The page counter takes a deferred
' path and ends in Text50_GetValue_End.
Imports System
Imports System.Windows.Forms
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Print
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Chart
Imports Stimulsoft.Report.Dictionary
Imports wtblDataSource = Reports.Report.wtblDataSource


Partial Public Class Report
  Inherits Stimulsoft.Report.StiReport

  ''' <summary>
  ''' These are public settings a caller assigns before rendering. The Text46, Text19 and Text59
  ''' handlers read var_densoc, varTitlu and var_DenGest, passing each through the base ToString
  ''' helper together with the sending component. The text therefore reflects whatever the field
  ''' holds at the moment that component is rendered.
  ''' </summary>
  Public var_lunaRO As String
  Public var_an As String
  Public var_densoc As String
  Public varTitlu As String
  Public var_DenGest As String
  ''' <summary>
  ''' This flag picks the caption of the Text20 column header: True gives GESTIUNE and False gives
  ''' NUME SI PRENUME. A Boolean field defaults to False, so a caller that never sets it gets the
  ''' second caption.
  ''' </summary>
  Public vCum As Boolean
  ''' <summary>
  ''' These fields reference the layout: a page with a report title, page header and page footer
  ''' band, each holding numbered text boxes. The number in each TextNN name is the one used by the
  ''' matching TextNN__GetValue method below.
  ''' </summary>
  Public Page1 As StiPage
  Public ReportTitle1 As StiReportTitleBand
  Public Text46 As StiText
  Public Text19 As StiText
  Public Text23 As StiText
  Public Text59 As StiText
  Public PageFooter1 As StiPageFooterBand
  Public Text50 As StiText
  Public Text51 As StiText
  Public PageHeader1 As StiPageHeaderBand
  Public Text11 As StiText
  Public Text20 As StiText
  Public Text26 As StiText
  Public Text30 As StiText
  Public Text2 As StiText
  Public Text8 As StiText
  Public Text9 As StiText
  Public Text28 As StiText
  Public Text31 As StiText
  Public Text32 As StiText
  Public Text33 As StiText
  Public Text36 As StiText
  Public Text5 As StiText
  Public Text10 As StiText
  Public Text34 As StiText
  Public Text35 As StiText
  Public Text37 As StiText
  Public Text39 As StiText
  Public Text42 As StiText
  Public Text43 As StiText
  Public Text47 As StiText
  Public Text48 As StiText
  Public Text7 As StiText
  Public Text18 As StiText
  Public Text101 As StiText
  Public Text103 As StiText
  Public Text105 As StiText
  ''' <summary>
  ''' Start and end point primitives come in pairs. In Stimulsoft each pair anchors the two ends of
  ''' a shape that can stretch across bands, so both halves of a pair belong together when a shape
  ''' is moved or removed.
  ''' </summary>
  Public StartPointPrimitive27 As StiStartPointPrimitive
  Public EndPointPrimitive17 As StiEndPointPrimitive
  Public StartPointPrimitive45 As StiStartPointPrimitive
  Public StartPointPrimitive47 As StiStartPointPrimitive
  Public EndPointPrimitive23 As StiEndPointPrimitive
  Public StartPointPrimitive49 As StiStartPointPrimitive
  Public EndPointPrimitive25 As StiEndPointPrimitive
  Public EndPointPrimitive21 As StiEndPointPrimitive
  Public StartPointPrimitive18 As StiStartPointPrimitive
  Public EndPointPrimitive16 As StiEndPointPrimitive
  Public HorizontalLine8 As StiHorizontalLinePrimitive
  Public StartPointPrimitive11 As StiStartPointPrimitive
  Public EndPointPrimitive11 As StiEndPointPrimitive
  Public HorizontalLine15 As StiHorizontalLinePrimitive
  Public StartPointPrimitive1 As StiStartPointPrimitive
  Public EndPointPrimitive1 As StiEndPointPrimitive
  Public StartPointPrimitive12 As StiStartPointPrimitive
  Public EndPointPrimitive12 As StiEndPointPrimitive
  Public StartPointPrimitive13 As StiStartPointPrimitive
  Public EndPointPrimitive13 As StiEndPointPrimitive
  Public StartPointPrimitive14 As StiStartPointPrimitive
  Public EndPointPrimitive14 As StiEndPointPrimitive
  Public StartPointPrimitive2 As StiStartPointPrimitive
  Public EndPointPrimitive2 As StiEndPointPrimitive
  Public StartPointPrimitive4 As StiStartPointPrimitive
  Public EndPointPrimitive4 As StiEndPointPrimitive
  Public StartPointPrimitive6 As StiStartPointPrimitive
  Public EndPointPrimitive6 As StiEndPointPrimitive
  Public StartPointPrimitive8 As StiStartPointPrimitive
  Public EndPointPrimitive8 As StiEndPointPrimitive
  Public StartPointPrimitive15 As StiStartPointPrimitive
  Public EndPointPrimitive15 As StiEndPointPrimitive
  Public StartPointPrimitive19 As StiStartPointPrimitive
  Public EndPointPrimitive18 As StiEndPointPrimitive
  Public StartPointPrimitive30 As StiStartPointPrimitive
  Public EndPointPrimitive22 As StiEndPointPrimitive
  Public StartPointPrimitive31 As StiStartPointPrimitive
  Public EndPointPrimitive24 As StiEndPointPrimitive
  Public StartPointPrimitive33 As StiStartPointPrimitive
  Public EndPointPrimitive29 As StiEndPointPrimitive
  Public StartPointPrimitive34 As StiStartPointPrimitive
  Public EndPointPrimitive30 As StiEndPointPrimitive
  Public StartPointPrimitive35 As StiStartPointPrimitive
  Public EndPointPrimitive31 As StiEndPointPrimitive
  Public StartPointPrimitive37 As StiStartPointPrimitive
  Public EndPointPrimitive32 As StiEndPointPrimitive
  Public StartPointPrimitive38 As StiStartPointPrimitive
  Public EndPointPrimitive33 As StiEndPointPrimitive
  Public StartPointPrimitive39 As StiStartPointPrimitive
  Public EndPointPrimitive34 As StiEndPointPrimitive
  Public StartPointPrimitive16 As StiStartPointPrimitive
  Public EndPointPrimitive27 As StiEndPointPrimitive
  Public StartPointPrimitive17 As StiStartPointPrimitive
  Public EndPointPrimitive28 As StiEndPointPrimitive
  Public StartPointPrimitive20 As StiStartPointPrimitive
  Public EndPointPrimitive36 As StiEndPointPrimitive
  Public StartPointPrimitive21 As StiStartPointPrimitive
  Public EndPointPrimitive37 As StiEndPointPrimitive
  ''' <summary>
  ''' This is the grouped body of the report. GroupHeader1 opens each group, Data1 repeats once per
  ''' data row, and GroupFooter1 closes the group with its totals.
  ''' </summary>
  Public GroupHeader1 As StiGroupHeaderBand
  Public Text4 As StiText
  Public Data1 As StiDataBand
  Public Text38 As StiText
  Public Text40 As StiText
  Public Text41 As StiText
  Public Text44 As StiText
  Public Text45 As StiText
  Public Text14 As StiText
  Public Text12 As StiText
  Public Text61 As StiText
  Public Text25 As StiText
  Public Text53 As StiText
  Public Text54 As StiText
  Public Text57 As StiText
  Public Text58 As StiText
  Public Text60 As StiText
  Public Text62 As StiText
  Public Text63 As StiText
  Public Text64 As StiText
  Public Text65 As StiText
  Public Text66 As StiText
  Public Text67 As StiText
  Public Text68 As StiText
  Public Text69 As StiText
  Public Text99 As StiText
  Public Text98 As StiText
  Public Text15 As StiText
  Public Text100 As StiText
  Public Text102 As StiText
  Public Text104 As StiText
  Public Text106 As StiText
  Public HorizontalLine3 As StiHorizontalLinePrimitive
  Public StartPointPrimitive5 As StiStartPointPrimitive
  Public EndPointPrimitive5 As StiEndPointPrimitive
  Public HorizontalLinePrimitive1 As StiHorizontalLinePrimitive
  Public StartPointPrimitive40 As StiStartPointPrimitive
  Public EndPointPrimitive35 As StiEndPointPrimitive
  Public StartPointPrimitive7 As StiStartPointPrimitive
  Public EndPointPrimitive7 As StiEndPointPrimitive
  Public StartPointPrimitive9 As StiStartPointPrimitive
  Public EndPointPrimitive9 As StiEndPointPrimitive
  Public StartPointPrimitive10 As StiStartPointPrimitive
  Public EndPointPrimitive10 As StiEndPointPrimitive
  Public StartPointPrimitive28 As StiStartPointPrimitive
  Public EndPointPrimitive19 As StiEndPointPrimitive
  Public StartPointPrimitive29 As StiStartPointPrimitive
  Public EndPointPrimitive20 As StiEndPointPrimitive
  Public StartPointPrimitive32 As StiStartPointPrimitive
  Public EndPointPrimitive26 As StiEndPointPrimitive
  Public StartPointPrimitive41 As StiStartPointPrimitive
  Public EndPointPrimitive38 As StiEndPointPrimitive
  Public StartPointPrimitive42 As StiStartPointPrimitive
  Public EndPointPrimitive39 As StiEndPointPrimitive
  Public StartPointPrimitive43 As StiStartPointPrimitive
  Public EndPointPrimitive40 As StiEndPointPrimitive
  Public StartPointPrimitive44 As StiStartPointPrimitive
  Public EndPointPrimitive41 As StiEndPointPrimitive
  Public StartPointPrimitive46 As StiStartPointPrimitive
  Public EndPointPrimitive42 As StiEndPointPrimitive
  Public StartPointPrimitive48 As StiStartPointPrimitive
  Public EndPointPrimitive43 As StiEndPointPrimitive
  Public StartPointPrimitive50 As StiStartPointPrimitive
  Public EndPointPrimitive44 As StiEndPointPrimitive
  Public StartPointPrimitive51 As StiStartPointPrimitive
  Public EndPointPrimitive51 As StiEndPointPrimitive
  Public StartPointPrimitive52 As StiStartPointPrimitive
  Public EndPointPrimitive52 As StiEndPointPrimitive
  Public StartPointPrimitive53 As StiStartPointPrimitive
  Public EndPointPrimitive53 As StiEndPointPrimitive
  Public StartPointPrimitive54 As StiStartPointPrimitive
  Public EndPointPrimitive54 As StiEndPointPrimitive
  Public StartPointPrimitive55 As StiStartPointPrimitive
  Public EndPointPrimitive55 As StiEndPointPrimitive
  Public StartPointPrimitive56 As StiStartPointPrimitive
  Public EndPointPrimitive56 As StiEndPointPrimitive
  Public StartPointPrimitive57 As StiStartPointPrimitive
  Public EndPointPrimitive57 As StiEndPointPrimitive
  Public StartPointPrimitive58 As StiStartPointPrimitive
  Public EndPointPrimitive58 As StiEndPointPrimitive
  Public StartPointPrimitive3 As StiStartPointPrimitive
  Public EndPointPrimitive3 As StiEndPointPrimitive
  Public StartPointPrimitive22 As StiStartPointPrimitive
  Public EndPointPrimitive45 As StiEndPointPrimitive
  Public StartPointPrimitive23 As StiStartPointPrimitive
  Public EndPointPrimitive46 As StiEndPointPrimitive
  Public StartPointPrimitive24 As StiStartPointPrimitive
  Public EndPointPrimitive47 As StiEndPointPrimitive
  Public StartPointPrimitive25 As StiStartPointPrimitive
  Public EndPointPrimitive48 As StiEndPointPrimitive
  Public GroupFooter1 As StiGroupFooterBand
  Public Text6 As StiText
  Public Text13 As StiText
  ''' <summary>
  ''' Each footer total is a text box plus a StiSumDecimalFunctionService named after it with a _Sum
  ''' suffix. The service accumulates decimal values row by row, so a total placed in GroupFooter1
  ''' covers the rows of the current group.
  ''' </summary>
  Public Text13_Sum As StiSumDecimalFunctionService
  Public Text16 As StiText
  Public Text16_Sum As StiSumDecimalFunctionService
  Public Text17 As StiText
  Public Text17_Sum As StiSumDecimalFunctionService
  Public Text21 As StiText
  Public Text21_Sum As StiSumDecimalFunctionService
  Public Text27 As StiText
  Public Text27_Sum As StiSumDecimalFunctionService
  Public Text29 As StiText
  Public Text29_Sum As StiSumDecimalFunctionService
  Public Text70 As StiText
  Public Text70_Sum As StiSumDecimalFunctionService
  Public Text71 As StiText
  Public Text71_Sum As StiSumDecimalFunctionService
  Public Text73 As StiText
  Public Text73_Sum As StiSumDecimalFunctionService
  Public Text74 As StiText
  Public Text74_Sum As StiSumDecimalFunctionService
  Public Text75 As StiText
  Public Text75_Sum As StiSumDecimalFunctionService
  Public Text76 As StiText
  Public Text76_Sum As StiSumDecimalFunctionService
  Public Text77 As StiText
  Public Text77_Sum As StiSumDecimalFunctionService
  Public Text78 As StiText
  Public Text78_Sum As StiSumDecimalFunctionService
  Public Text79 As StiText
  Public Text79_Sum As StiSumDecimalFunctionService
  Public Text80 As StiText
  Public Text80_Sum As StiSumDecimalFunctionService
  Public Text81 As StiText
  Public Text81_Sum As StiSumDecimalFunctionService
  Public Text82 As StiText
  Public Text82_Sum As StiSumDecimalFunctionService
  Public Text83 As StiText
  Public Text83_Sum As StiSumDecimalFunctionService
  Public Text1 As StiText
  Public Text72 As StiText
  Public Text72_Sum As StiSumDecimalFunctionService
  Public Text107 As StiText
  Public Text107_Sum As StiSumDecimalFunctionService
  Public Text108 As StiText
  Public Text108_Sum As StiSumDecimalFunctionService
  Public Text109 As StiText
  Public Text109_Sum As StiSumDecimalFunctionService
  Public Text110 As StiText
  Public Text110_Sum As StiSumDecimalFunctionService
  Public Text111 As StiText
  Public Text111_Sum As StiSumDecimalFunctionService
  Public HorizontalLinePrimitive2 As StiHorizontalLinePrimitive
  ''' <summary>
  ''' The report summary band is printed after all data rows. Its TextNN_Sum services accumulate
  ''' across the whole report rather than within a single group.
  ''' </summary>
  Public ReportSummary1 As StiReportSummaryBand
  Public Text3 As StiText
  Public Text22 As StiText
  Public Text22_Sum As StiSumDecimalFunctionService
  Public Text24 As StiText
  Public Text24_Sum As StiSumDecimalFunctionService
  Public Text49 As StiText
  Public Text49_Sum As StiSumDecimalFunctionService
  Public Text52 As StiText
  Public Text52_Sum As StiSumDecimalFunctionService
  Public Text55 As StiText
  Public Text55_Sum As StiSumDecimalFunctionService
  Public Text56 As StiText
  Public Text56_Sum As StiSumDecimalFunctionService
  Public Text84 As StiText
  Public Text84_Sum As StiSumDecimalFunctionService
  Public Text85 As StiText
  Public Text85_Sum As StiSumDecimalFunctionService
  Public Text86 As StiText
  Public Text86_Sum As StiSumDecimalFunctionService
  Public Text87 As StiText
  Public Text87_Sum As StiSumDecimalFunctionService
  Public Text88 As StiText
  Public Text88_Sum As StiSumDecimalFunctionService
  Public Text89 As StiText
  Public Text89_Sum As StiSumDecimalFunctionService
  Public Text90 As StiText
  Public Text90_Sum As StiSumDecimalFunctionService
  Public Text91 As StiText
  Public Text91_Sum As StiSumDecimalFunctionService
  Public Text92 As StiText
  Public Text92_Sum As StiSumDecimalFunctionService
  Public Text93 As StiText
  Public Text93_Sum As StiSumDecimalFunctionService
  Public Text94 As StiText
  Public Text94_Sum As StiSumDecimalFunctionService
  Public Text95 As StiText
  Public Text95_Sum As StiSumDecimalFunctionService
  Public Text96 As StiText
  Public Text96_Sum As StiSumDecimalFunctionService
  Public Text97 As StiText
  Public Text97_Sum As StiSumDecimalFunctionService
  Public Text112 As StiText
  Public Text112_Sum As StiSumDecimalFunctionService
  Public Text113 As StiText
  Public Text113_Sum As StiSumDecimalFunctionService
  Public Text114 As StiText
  Public Text114_Sum As StiSumDecimalFunctionService
  Public Text115 As StiText
  Public Text115_Sum As StiSumDecimalFunctionService
  Public Text116 As StiText
  Public Text116_Sum As StiSumDecimalFunctionService
  Public HorizontalLine1 As StiHorizontalLinePrimitive
  Public VerticalLine16 As StiVerticalLinePrimitive
  Public VerticalLine17 As StiVerticalLinePrimitive
  Public VerticalLine21 As StiVerticalLinePrimitive
  Public VerticalLine23 As StiVerticalLinePrimitive
  Public VerticalLine25 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive7 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive11 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive2 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive12 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive13 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive14 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive1 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive3 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive4 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive5 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive15 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive16 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive19 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive20 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive22 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive23 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive24 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive25 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive26 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive27 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive28 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive8 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive9 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive10 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive17 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive18 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive21 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive29 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive30 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive31 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive32 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive33 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive34 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive35 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive36 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive37 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive38 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive39 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive40 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive41 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive42 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive43 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive6 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive44 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive45 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive46 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive47 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive48 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive49 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive50 As StiVerticalLinePrimitive
  Public VerticalLinePrimitive51 As StiVerticalLinePrimitive
  ''' <summary>
  ''' The watermark and printer settings belong to this report. wtbl holds the report's instance of
  ''' the nested wtblDataSource type.
  ''' </summary>
  Public Page1_Watermark As StiWatermark
  Public Report_PrinterSettings As StiPrinterSettings
  Public wtbl As Report.wtblDataSource

  ''' <summary>
  ''' Constructing a Report runs InitializeComponent immediately, so layout setup happens once per
  ''' instance before a caller can set fields or start rendering.
  ''' </summary>
  Public Sub New()
    InitializeComponent()
  End Sub

  ''' <summary>
  ''' The engine calls GetValue handlers while it renders each component, and whatever is placed in
  ''' e.Value becomes that component's text. This one shows var_densoc through the base ToString
  ''' helper, which receives the sending component along with the value.
  ''' </summary>
  Public Sub Text46__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = ToString(sender, var_densoc, True)
  End Sub

  ''' <summary>
  ''' This handler shows varTitlu. The field is read at render time, so changing it between two
  ''' renders of the same instance changes the title on the second render.
  ''' </summary>
  Public Sub Text19__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = ToString(sender, varTitlu, True)
  End Sub

  ''' <summary>
  ''' This handler shows the base report's Time value rather than a caller field, so it needs no
  ''' setup from the caller.
  ''' </summary>
  Public Sub Text23__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = ToString(sender, Time, True)
  End Sub

  ''' <summary>
  ''' This handler shows var_DenGest. If the caller never assigns it, the field stays Nothing, and
  ''' Nothing is what reaches ToString.
  ''' </summary>
  Public Sub Text59__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = ToString(sender, var_DenGest, True)
  End Sub

  ''' <summary>
  ''' TotalPageCount is unknown while pages are still being produced. This handler therefore returns
  ''' a placeholder marked with #%# and sets StoreToPrinted, so the engine keeps the component and
  ''' fills in its final text through Text50_GetValue_End once all pages exist.
  ''' </summary>
  Public Sub Text50__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = "#%#pagina {PageNumber} din {TotalPageCount}"
    e.StoreToPrinted = True
  End Sub

  ''' <summary>
  ''' This builds the final counter from PageNumber and TotalPageCount. For the second page of a
  ''' five-page report it returns "pagina 2 din 5". The spaces around "din" come from the string
  ''' literals, not from ToString.
  ''' </summary>
  Public Function Text50_GetValue_End(sender As StiComponent) As String
    Dim pageText As String = "pagina " & ToString(sender, PageNumber, True) & " din " & ToString(sender, TotalPageCount, True)

    Return pageText
  End Function

  ''' <summary>
  ''' This is fixed footer text with no dependence on data or caller fields, so it reads the same on
  ''' every page.
  ''' </summary>
  Public Sub Text51__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = "(c) Northwind Labs   www.northwindlabs.example"
  End Sub

  ''' <summary>
  ''' vbCrLf splits the header into two lines, NR. above CRT, so the header box needs room for two
  ''' lines of text.
  ''' </summary>
  Public Sub Text11__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = "NR." & vbCrLf & "CRT"
  End Sub

  ''' <summary>
  ''' IIF evaluates both branches, which is harmless here because both are literals. The chosen
  ''' caption is followed by a CR/LF pair, so either way the header ends with an empty trailing
  ''' line.
  ''' </summary>
  Public Sub Text20__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = ToString(sender, IIF(vCum, "GESTIUNE", "NUME SI PRENUME"), True) & vbCrLf
  End Sub

  ''' <summary>
  ''' This is a fixed two-letter header caption. Unlike Text20, it does not depend on vCum.
  ''' </summary>
  Public Sub Text26__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = "CA"
  End Sub

End Class
