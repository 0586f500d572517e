' Defines a Stimulsoft report class whose title text reads "Jurnal pentru cumparari perioada",
' laid out as title, page header, page footer, nested group and data bands and a report summary.
' Public fields hold both the layout components and plain values that the calling code fills in.
' The GetValue handlers supply each text's content: header texts read the public string fields at
' evaluation time, column headings and column numbers come from fixed literals, and the page
' counter is stored as a placeholder and resolved after rendering. The caller must therefore
' assign those string fields before the report is rendered.
Imports System
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Dictionary
Imports Stimulsoft.Report.Events
Imports Stimulsoft.Report.Print

Partial Public Class Jurnal_cumparari
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Plain public strings for the caller to assign; var_densoc, var_PER and var_cf are read by
    ''' the title texts when those texts are evaluated, so they must be set before rendering for
    ''' their values to appear.
    ''' </summary>
    Public var_lunaRO, var_an, var_densoc, var_PER, var_titlu, var_cf As String
    ''' <summary>
    ''' Decimal fields declared for the caller; none of the handlers here reads them.
    ''' </summary>
    Public wTotNeexB, wTotNeexT As Decimal
    ''' <summary>
    ''' w_dataOra is shown as given by Text23, so any date or time formatting has to be done before
    ''' it is assigned; no handler here reads the other strings on this line.
    ''' </summary>
    Public w_dataOra, wSemnat1, wSemnat2, wSemnat3 As String
    ''' <summary>
    ''' Integer field for the caller; no handler here reads it.
    ''' </summary>
    Public wBlWh As Integer
    ''' <summary>
    ''' Shown unchanged by Text130, Text131 and Text132, so they need the same before-rendering
    ''' assignment as the fields above.
    ''' </summary>
    Public vRegCom, vAdresa, vCapital As String

    ''' <summary>
    ''' The component fields from here on have no initializers, so each holds Nothing until the
    ''' report's setup assigns it.
    ''' </summary>
    Public Page1 As StiPage
    Public ReportTitle1 As StiReportTitleBand
    Public Text46 As StiText
    Public Text1 As StiText
    Public Text102 As StiText
    Public Text23 As StiText
    Public Text10 As StiText
    Public Text130 As StiText
    Public Text131 As StiText
    Public Text132 As StiText
    Public PageFooter1 As StiPageFooterBand
    Public Text50 As StiText
    Public Text51 As StiText
    Public PageHeader1 As StiPageHeaderBand
    Public Text11 As StiText
    Public Text20 As StiText
    Public Text26 As StiText
    Public Text15 As StiText
    Public Text2 As StiText
    Public Text4 As StiText
    Public Text5 As StiText
    Public Text8 As StiText
    Public Text14 As StiText
    Public Text16 As StiText
    Public Text19 As StiText
    Public Text21 As StiText
    Public Text22 As StiText
    Public Text31 As StiText
    Public Text12 As StiText
    Public Text18 As StiText
    Public Text6 As StiText
    Public Text35 As StiText
    Public Text36 As StiText
    Public Text37 As StiText
    Public Text38 As StiText
    Public Text39 As StiText
    Public Text41 As StiText
    Public Text43 As StiText
    Public Text45 As StiText
    Public Text47 As StiText
    Public Text49 As StiText
    Public Text61 As StiText
    Public Text62 As StiText
    Public Text63 As StiText
    Public Text64 As StiText
    Public Text65 As StiText
    Public Text66 As StiText
    Public Text67 As StiText
    Public Text68 As StiText
    Public Text69 As StiText
    Public Text70 As StiText
    Public Text24 As StiText
    Public Text71 As StiText
    Public Text72 As StiText
    Public Text73 As StiText
    Public Text92 As StiText
    Public Text94 As StiText
    Public Text95 As StiText
    Public Text7 As StiText
    Public Text54 As StiText
    Public Text75 As StiText
    Public Text33 As StiText
    Public Text55 As StiText
    Public Text56 As StiText
    Public Text57 As StiText
    Public Text58 As StiText
    Public Text59 As StiText
    Public Text29 As StiText
    Public Text77 As StiText
    Public Text60 As StiText
    Public Text74 As StiText
    Public Text81 As StiText
    Public Text82 As StiText
    Public Text84 As StiText
    Public Text27 As StiText
    Public Text28 As StiText
    Public Text30 As StiText
    Public Text34 As StiText
    Public Text25 As StiText
    Public Text120 As StiText
    ''' <summary>
    ''' Panel that groups components inside its bounds, so moving it moves its contents together.
    ''' </summary>
    Public Panel3 As StiPanel
    Public Text134 As StiText
    Public Text135 As StiText
    ''' <summary>
    ''' The start and end point primitives declared throughout the class are matched in pairs by the
    ''' report engine to draw boxes or lines between the two points; their numbers don't always pair
    ''' up in declaration order.
    ''' </summary>
    Public StartPointPrimitive27 As StiStartPointPrimitive
    Public EndPointPrimitive17 As StiEndPointPrimitive
    Public StartPointPrimitive45 As StiStartPointPrimitive
    Public StartPointPrimitive49 As StiStartPointPrimitive
    Public EndPointPrimitive21 As StiEndPointPrimitive
    Public StartPointPrimitive2 As StiStartPointPrimitive
    Public EndPointPrimitive2 As StiEndPointPrimitive
    Public StartPointPrimitive18 As StiStartPointPrimitive
    Public EndPointPrimitive16 As StiEndPointPrimitive
    Public HorizontalLine8 As StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive2 As StiHorizontalLinePrimitive
    Public StartPointPrimitive1 As StiStartPointPrimitive
    Public EndPointPrimitive1 As StiEndPointPrimitive
    Public EndPointPrimitive4 As StiEndPointPrimitive
    Public HorizontalLinePrimitive4 As StiHorizontalLinePrimitive
    Public StartPointPrimitive12 As StiStartPointPrimitive
    Public EndPointPrimitive12 As StiEndPointPrimitive
    Public HorizontalLinePrimitive6 As StiHorizontalLinePrimitive
    Public StartPointPrimitive13 As StiStartPointPrimitive
    Public EndPointPrimitive13 As StiEndPointPrimitive
    Public StartPointPrimitive14 As StiStartPointPrimitive
    Public EndPointPrimitive14 As StiEndPointPrimitive
    Public StartPointPrimitive15 As StiStartPointPrimitive
    Public StartPointPrimitive29 As StiStartPointPrimitive
    Public EndPointPrimitive20 As StiEndPointPrimitive
    Public StartPointPrimitive30 As StiStartPointPrimitive
    Public EndPointPrimitive22 As StiEndPointPrimitive
    Public HorizontalLine15 As StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive5 As StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive7 As StiHorizontalLinePrimitive
    Public StartPointPrimitive33 As StiStartPointPrimitive
    Public EndPointPrimitive29 As StiEndPointPrimitive
    Public HorizontalLinePrimitive9 As StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive10 As StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive11 As StiHorizontalLinePrimitive
    Public StartPointPrimitive7 As StiStartPointPrimitive
    Public EndPointPrimitive7 As StiEndPointPrimitive
    Public EndPointPrimitive25 As StiEndPointPrimitive
    Public StartPointPrimitive4 As StiStartPointPrimitive
    Public StartPointPrimitive8 As StiStartPointPrimitive
    Public EndPointPrimitive8 As StiEndPointPrimitive
    Public HorizontalLinePrimitive8 As StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive13 As StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive15 As StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive17 As StiHorizontalLinePrimitive
    Public StartPointPrimitive23 As StiStartPointPrimitive
    Public EndPointPrimitive23 As StiEndPointPrimitive
    Public StartPointPrimitive24 As StiStartPointPrimitive
    Public EndPointPrimitive32 As StiEndPointPrimitive
    Public HorizontalLinePrimitive14 As StiHorizontalLinePrimitive
    Public EndPointPrimitive15 As StiEndPointPrimitive
    Public HorizontalLinePrimitive3 As StiHorizontalLinePrimitive
    ''' <summary>
    ''' The group header is declared before Data1, the data band whose rows it heads.
    ''' </summary>
    Public GroupHeaderBand1 As StiGroupHeaderBand
    Public Data1 As StiDataBand
    Public Text96 As StiText
    Public Text97 As StiText
    Public Shape1 As StiShape
    Public Shape2 As StiShape
    Public Text101 As StiText
    Public Text3 As StiText
    Public Text53 As StiText
    Public Text78 As StiText
    Public Text79 As StiText
    Public Text80 As StiText
    Public Text88 As StiText
    Public Text90 As StiText
    Public Text93 As StiText
    Public Text119 As StiText
    Public Text32 As StiText
    Public Text121 As StiText
    ''' <summary>
    ''' Panel declared with the data-band components; its name is kept as is.
    ''' </summary>
    Public pnlLaTotNE As StiPanel
    Public Text104 As StiText
    Public Text106 As StiText
    Public EndPointPrimitive28 As StiEndPointPrimitive
    Public Text133 As StiText
    Public Text136 As StiText
    Public EndPointPrimitive3 As StiEndPointPrimitive
    Public EndPointPrimitive9 As StiEndPointPrimitive
    Public EndPointPrimitive10 As StiEndPointPrimitive
    Public EndPointPrimitive5 As StiEndPointPrimitive
    Public EndPointPrimitive6 As StiEndPointPrimitive
    Public HorizontalLinePrimitive1 As StiHorizontalLinePrimitive
    Public EndPointPrimitive30 As StiEndPointPrimitive
    Public EndPointPrimitive31 As StiEndPointPrimitive
    Public StartPointPrimitive3 As StiStartPointPrimitive
    Public StartPointPrimitive10 As StiStartPointPrimitive
    Public StartPointPrimitive6 As StiStartPointPrimitive
    Public EndPointPrimitive19 As StiEndPointPrimitive
    Public EndPointPrimitive11 As StiEndPointPrimitive
    Public EndPointPrimitive18 As StiEndPointPrimitive
    Public EndPointPrimitive34 As StiEndPointPrimitive
    Public EndPointPrimitive35 As StiEndPointPrimitive
    Public EndPointPrimitive27 As StiEndPointPrimitive
    Public EndPointPrimitive24 As StiEndPointPrimitive
    Public StartPointPrimitive5 As StiStartPointPrimitive
    Public StartPointPrimitive9 As StiStartPointPrimitive
    Public StartPointPrimitive28 As StiStartPointPrimitive
    Public StartPointPrimitive21 As StiStartPointPrimitive
    Public StartPointPrimitive22 As StiStartPointPrimitive
    Public StartPointPrimitive17 As StiStartPointPrimitive
    Public StartPointPrimitive20 As StiStartPointPrimitive
    Public StartPointPrimitive11 As StiStartPointPrimitive
    Public StartPointPrimitive19 As StiStartPointPrimitive
    Public StartPointPrimitive31 As StiStartPointPrimitive
    Public StartPointPrimitive32 As StiStartPointPrimitive
    Public StartPointPrimitive16 As StiStartPointPrimitive
    ''' <summary>
    ''' The footer fields below come mostly in pairs: a StiText and a StiSumDecimalFunctionService
    ''' with the same base name plus "_Sum", the type Stimulsoft uses to accumulate a decimal total
    ''' for display.
    ''' </summary>
    Public GroupFooterBand1 As StiGroupFooterBand
    Public Text116 As StiText
    ''' <summary>
    ''' Keep the name pairing intact when renaming; the sum service and its text are linked by that
    ''' shared base name.
    ''' </summary>
    Public Text116_Sum As StiSumDecimalFunctionService
    Public Text44 As StiText
    Public Text44_Sum As StiSumDecimalFunctionService
    Public Text52 As StiText
    Public Text52_Sum As StiSumDecimalFunctionService
    Public Text85 As StiText
    Public Text85_Sum As StiSumDecimalFunctionService
    Public Text87 As StiText
    Public Text87_Sum As StiSumDecimalFunctionService
    Public Text118 As StiText
    Public Text118_Sum As StiSumDecimalFunctionService
    Public Text122 As StiText
    Public Text122_Sum As StiSumDecimalFunctionService
    Public Text123 As StiText
    Public Text123_Sum As StiSumDecimalFunctionService
    Public Text112 As StiText
    Public Text112_Sum As StiSumDecimalFunctionService
    Public Text114 As StiText
    Public Text114_Sum As StiSumDecimalFunctionService
    Public Text42 As StiText
    Public Text42_Sum As StiSumDecimalFunctionService
    Public Text48 As StiText
    Public Text48_Sum As StiSumDecimalFunctionService
    ''' <summary>
    ''' Panel1 and the sums declared after it belong to the same footer block as the totals above.
    ''' </summary>
    Public Panel1 As StiPanel
    Public Text110 As StiText
    Public Text109 As StiText
    Public Text83 As StiText
    Public Text83_Sum As StiSumDecimalFunctionService
    Public Text86 As StiText
    Public Text86_Sum As StiSumDecimalFunctionService
    Public Text89 As StiText
    Public Text89_Sum As StiSumDecimalFunctionService
    Public Text91 As StiText
    Public Text91_Sum As StiSumDecimalFunctionService
    Public Text115 As StiText
    Public Text115_Sum As StiSumDecimalFunctionService
    Public Text113 As StiText
    Public Text113_Sum As StiSumDecimalFunctionService
    Public Text117 As StiText
    Public Text117_Sum As StiSumDecimalFunctionService
    ''' <summary>
    ''' Headers are declared as outer group 2, then inner group 3, followed by the data band, and
    ''' the footers in reverse (3, then 2), the normal nesting order for two levels of grouping.
    ''' </summary>
    Public GroupHeaderBand2 As StiGroupHeaderBand
    Public GroupHeaderBand3 As StiGroupHeaderBand
    Public DataBand1 As StiDataBand
    Public Text177 As StiText
    Public Text178 As StiText
    Public Text179 As StiText
    Public Text175 As StiText
    Public Text158 As StiText
    ''' <summary>
    ''' Inner group footer with its own sums, so its totals cover a single inner group.
    ''' </summary>
    Public GroupFooterBand3 As StiGroupFooterBand
    Public Text126 As StiText
    Public Text127 As StiText
    Public Text127_Sum As StiSumDecimalFunctionService
    Public Text128 As StiText
    Public Text128_Sum As StiSumDecimalFunctionService
    Public HorizontalLinePrimitive12 As StiHorizontalLinePrimitive
    ''' <summary>
    ''' Outer group footer; its sums cover all the inner groups within one outer group.
    ''' </summary>
    Public GroupFooterBand2 As StiGroupFooterBand
    Public Text125 As StiText
    Public Text129 As StiText
    Public Text129_Sum As StiSumDecimalFunctionService
    Public Text124 As StiText
    Public Text124_Sum As StiSumDecimalFunctionService
    Public HorizontalLinePrimitive16 As StiHorizontalLinePrimitive
    ''' <summary>
    ''' Summary band printed once after all data, after the last group footer.
    ''' </summary>
    Public ReportSummaryBand1 As StiReportSummaryBand
    Public Text154 As StiText
    Public Text155 As StiText
    Public Text156 As StiText
    Public VerticalLine16 As StiVerticalLinePrimitive
    Public VerticalLine17 As StiVerticalLinePrimitive
    Public VerticalLine21 As StiVerticalLinePrimitive
    Public VerticalLine25 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive1 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive6 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive9 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive10 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive17 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive2 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive3 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive4 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive5 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive12 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive13 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive14 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive15 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive18 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive19 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive22 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive7 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive23 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive24 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive25 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive26 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive8 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive11 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive27 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive28 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive16 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive30 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive31 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive20 As StiVerticalLinePrimitive
    ''' <summary>
    ''' Watermark belonging to Page1.
    ''' </summary>
    Public Page1_Watermark As StiWatermark
    ''' <summary>
    ''' Printer settings object for the whole report.
    ''' </summary>
    Public Jurnal_cumparari_PrinterSettings As StiPrinterSettings
    ''' <summary>
    ''' Instance of the nested wtrecDataSource type, exposed as a public field of the report.
    ''' </summary>
    Public wtrec As Jurnal_cumparari.wtrecDataSource

    ''' <summary>
    ''' Construction does nothing except call InitializeComponent, so any setup of the fields above
    ''' has to happen inside it or after it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Converts var_densoc through the ToString helper that StiReport provides, passing the sender
    ''' text component along; the same pattern is used for every field-backed text below.
    ''' </summary>
    Public Sub Text46__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = ToString(sender, var_densoc, True)
    End Sub

    ''' <summary>
    ''' Fixed title literal; the trailing space is part of the string and separates it from whatever
    ''' follows on the same line.
    ''' </summary>
    Public Sub Text1__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "Jurnal pentru cumparari perioada "
    End Sub

    ''' <summary>
    ''' Shows the period text from var_PER, converted in the same way as Text46.
    ''' </summary>
    Public Sub Text102__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = ToString(sender, var_PER, True)
    End Sub

    ''' <summary>
    ''' Shows w_dataOra exactly as assigned.
    ''' </summary>
    Public Sub Text23__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = ToString(sender, w_dataOra, True)
    End Sub

    ''' <summary>
    ''' Prefixes the fiscal code with a label; for example, var_cf = "ABC" gives "Cod fiscal : ABC".
    ''' </summary>
    Public Sub Text10__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "Cod fiscal : " & ToString(sender, var_cf, True)
    End Sub

    ''' <summary>
    ''' Shows vRegCom unchanged, with no label added.
    ''' </summary>
    Public Sub Text130__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = ToString(sender, vRegCom, True)
    End Sub

    ''' <summary>
    ''' Shows vAdresa unchanged, with no label added.
    ''' </summary>
    Public Sub Text131__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = ToString(sender, vAdresa, True)
    End Sub

    ''' <summary>
    ''' Shows vCapital unchanged, with no label added.
    ''' </summary>
    Public Sub Text132__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = ToString(sender, vCapital, True)
    End Sub

    ''' <summary>
    ''' Total page count isn't known while pages are still being rendered, so this returns a
    ''' placeholder prefixed with "#%#" and sets StoreToPrinted, which has Stimulsoft evaluate the
    ''' text again after rendering through Text50_GetValue_End.
    ''' </summary>
    Public Sub Text50__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "#%#pagina {PageNumber}/{TotalPageCount}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Called after rendering, when PageNumber and TotalPageCount are final; on page 3 of 10 it
    ''' returns "pagina 3/10". If this function is removed while Text50 keeps its placeholder, the
    ''' counter can't be resolved.
    ''' </summary>
    Public Function Text50_GetValue_End(ByVal sender As StiComponent) As String
        Dim pageText As String = "pagina " & ToString(sender, PageNumber, True) & "/" & ToString(sender, TotalPageCount, True)
        Return pageText
    End Function

    ''' <summary>
    ''' Fixed footer text that doesn't depend on any report data.
    ''' </summary>
    Public Sub Text51__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "(c) Alpha Systems www.alphasystems.example"
    End Sub

    ''' <summary>
    ''' vbCrLf splits the heading over two lines, "Nr" and "crt.", so it fits a narrow column.
    ''' </summary>
    Public Sub Text11__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "Nr" & vbCrLf & "crt."
    End Sub

    Public Sub Text20__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "Factura"
    End Sub

    Public Sub Text26__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "Achizitii taxabile "
    End Sub

    ''' <summary>
    ''' In VB string literals the backslash is an ordinary character, not an escape; the trailing
    ''' vbCrLf adds an empty second line below the text.
    ''' </summary>
    Public Sub Text15__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "Furnizor\Prestator" & vbCrLf
    End Sub

    Public Sub Text2__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "Document de PLATA"
    End Sub

    ''' <summary>
    ''' Texts that return bare digits are column number labels; the digit strings are fixed and
    ''' don't come from data, so renumbering columns means editing each literal.
    ''' </summary>
    Public Sub Text4__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "1"
    End Sub

    Public Sub Text5__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "2"
    End Sub

    ''' <summary>
    ''' Three-line heading built with vbCrLf: "Total", "cu", "TVA".
    ''' </summary>
    Public Sub Text8__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "Total" & vbCrLf & "cu" & vbCrLf & "TVA"
    End Sub

    ''' <summary>
    ''' The same two-line "Baza de"/"impoz." heading is returned by Text14, Text22 and Text41, one
    ''' for each base column, so a wording change must be made in all three.
    ''' </summary>
    Public Sub Text14__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "Baza de" & vbCrLf & "impoz."
    End Sub

    Public Sub Text16__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "Val TVA"
    End Sub

    Public Sub Text19__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "Document"
    End Sub

    Public Sub Text21__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        ' Three-line heading; the digits on the last line are part of the literal.
        e.Value = "Operatiuni" & vbCrLf & "exigibile" & vbCrLf & "4426"
    End Sub

    Public Sub Text22__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "Baza de" & vbCrLf & "impoz."
    End Sub

    Public Sub Text31__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "Valoare"
    End Sub

    ''' <summary>
    ''' Column label "0", returned as a string, not a number.
    ''' </summary>
    Public Sub Text12__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "0"
    End Sub

    Public Sub Text18__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "Data"
    End Sub

    Public Sub Text6__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "4"
    End Sub

    Public Sub Text35__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "3"
    End Sub

    Public Sub Text36__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "5"
    End Sub

    Public Sub Text37__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "6"
    End Sub

    Public Sub Text38__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        ' Four-line heading; each line except the last ends with a space before vbCrLf, so the
        ' spaces fall at line ends and don't show.
        e.Value = "Achizitii de " & vbCrLf & "bunuri " & vbCrLf & "si servicii " & vbCrLf & "din tara"
    End Sub

    Public Sub Text39__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        ' Two-line heading; the first line ends with a space before the break.
        e.Value = "Importuri " & vbCrLf & "de bunuri"
    End Sub

    Public Sub Text41__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "Baza de" & vbCrLf & "impoz."
    End Sub

    Public Sub Text43__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "8"
    End Sub

    Public Sub Text45__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "Val TVA"
    End Sub

    Public Sub Text47__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "7"
    End Sub

    Public Sub Text49__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "9"
    End Sub

    Public Sub Text61__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "10"
    End Sub

    Public Sub Text62__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "12"
    End Sub

    Public Sub Text63__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        ' Two-line heading "Data" over "platii".
        e.Value = "Data" & vbCrLf & "platii"
    End Sub

    Public Sub Text64__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        ' Two-line heading; the second line starts with a space, so " %TVA" is printed slightly
        ' indented under "Descarcat".
        e.Value = "Descarcat" & vbCrLf & " %TVA"
    End Sub
End Class
