' Builds a stock-list report on the Stimulsoft engine. Each row of the stoc source is filtered on
' ALES and ordered by ID_GEST, CONT_PROD and DENUMIRE. Rows are grouped on ID_GEST and CONT_PROD,
' and each article gets quantities and values computed from CANT, INTRARE, IESIRE and PRET_I.
' Title texts read the report-level strings var_per, var_densoc and var_cf. Numeric cells pass
' values through CheckExcelValue and then the component's TextFormat, and two condition handlers
' colour negative quantities red. Footer totals and page numbering store a '#%#' expression with
' the printed component, and a matching _GetValue_End function later supplies the final text.
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Components

Partial Public Class Lista_stoc
   Inherits Stimulsoft.Report.StiReport

   ''' <summary>
   ''' Report-wide strings read only by the title handlers: var_per follows the fixed caption in
   ''' Text7, var_densoc fills Text46 on its own, and var_cf follows the label in Text47. Assign
   ''' them before rendering so the title lines show them.
   ''' </summary>
   Public var_per As String
   Public var_cf As String
   Public var_densoc As String
   Public wversDemo As Integer
   Public wVisRec As Integer
   ''' <summary>
   ''' These component fields are dereferenced inside the event handlers, for example
   ''' Text2.TextFormat and Text48.TextFormat. They must therefore hold their components before any
   ''' of those handlers runs during rendering.
   ''' </summary>
   Public Page1 As Stimulsoft.Report.Components.StiPage
   Public ReportTitle1 As Stimulsoft.Report.Components.StiReportTitleBand
   Public Text7 As Stimulsoft.Report.Components.StiText
   Public Text46 As Stimulsoft.Report.Components.StiText
   Public Text47 As Stimulsoft.Report.Components.StiText
   Public PageFooter1 As Stimulsoft.Report.Components.StiPageFooterBand
   Public Text44 As Stimulsoft.Report.Components.StiText
   Public Text45 As Stimulsoft.Report.Components.StiText
   Public PageHeader1 As Stimulsoft.Report.Components.StiPageHeaderBand
   Public Text3 As Stimulsoft.Report.Components.StiText
   Public Text4 As Stimulsoft.Report.Components.StiText
   Public Text5 As Stimulsoft.Report.Components.StiText
   Public Text18 As Stimulsoft.Report.Components.StiText
   Public Text20 As Stimulsoft.Report.Components.StiText
   Public Text25 As Stimulsoft.Report.Components.StiText
   Public Text29 As Stimulsoft.Report.Components.StiText
   Public Text37 As Stimulsoft.Report.Components.StiText
   Public Text38 As Stimulsoft.Report.Components.StiText
   Public Text22 As Stimulsoft.Report.Components.StiText
   Public Text23 As Stimulsoft.Report.Components.StiText
   Public Text26 As Stimulsoft.Report.Components.StiText
   Public Text28 As Stimulsoft.Report.Components.StiText
   Public Text30 As Stimulsoft.Report.Components.StiText
   Public Text32 As Stimulsoft.Report.Components.StiText
   Public Text21 As Stimulsoft.Report.Components.StiText
   Public Text35 As Stimulsoft.Report.Components.StiText
   Public EndPointPrimitive1 As Stimulsoft.Report.Components.StiEndPointPrimitive
   Public StartPointPrimitive2 As Stimulsoft.Report.Components.StiStartPointPrimitive
   Public EndPointPrimitive2 As Stimulsoft.Report.Components.StiEndPointPrimitive
   Public StartPointPrimitive3 As Stimulsoft.Report.Components.StiStartPointPrimitive
   Public EndPointPrimitive3 As Stimulsoft.Report.Components.StiEndPointPrimitive
   Public StartPointPrimitive4 As Stimulsoft.Report.Components.StiStartPointPrimitive
   Public EndPointPrimitive4 As Stimulsoft.Report.Components.StiEndPointPrimitive
   Public StartPointPrimitive5 As Stimulsoft.Report.Components.StiStartPointPrimitive
   Public EndPointPrimitive5 As Stimulsoft.Report.Components.StiEndPointPrimitive
   Public StartPointPrimitive6 As Stimulsoft.Report.Components.StiStartPointPrimitive
   Public EndPointPrimitive6 As Stimulsoft.Report.Components.StiEndPointPrimitive
   Public StartPointPrimitive8 As Stimulsoft.Report.Components.StiStartPointPrimitive
   Public EndPointPrimitive8 As Stimulsoft.Report.Components.StiEndPointPrimitive
   Public StartPointPrimitive9 As Stimulsoft.Report.Components.StiStartPointPrimitive
   Public EndPointPrimitive9 As Stimulsoft.Report.Components.StiEndPointPrimitive
   Public StartPointPrimitive11 As Stimulsoft.Report.Components.StiStartPointPrimitive
   Public EndPointPrimitive11 As Stimulsoft.Report.Components.StiEndPointPrimitive
   Public StartPointPrimitive1 As Stimulsoft.Report.Components.StiStartPointPrimitive
   Public HorizontalLine4 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
   Public StartPointPrimitive13 As Stimulsoft.Report.Components.StiStartPointPrimitive
   Public EndPointPrimitive13 As Stimulsoft.Report.Components.StiEndPointPrimitive
   Public StartPointPrimitive14 As Stimulsoft.Report.Components.StiStartPointPrimitive
   Public EndPointPrimitive14 As Stimulsoft.Report.Components.StiEndPointPrimitive
   Public StartPointPrimitive10 As Stimulsoft.Report.Components.StiStartPointPrimitive
   Public EndPointPrimitive10 As Stimulsoft.Report.Components.StiEndPointPrimitive
   Public StartPointPrimitive7 As Stimulsoft.Report.Components.StiStartPointPrimitive
   Public EndPointPrimitive7 As Stimulsoft.Report.Components.StiEndPointPrimitive
   Public Text6 As Stimulsoft.Report.Components.StiText
   Public GroupHeaderBand1 As Stimulsoft.Report.Components.StiGroupHeaderBand
   Public GroupHeader2 As Stimulsoft.Report.Components.StiGroupHeaderBand
   Public Text14 As Stimulsoft.Report.Components.StiText
   Public Text15 As Stimulsoft.Report.Components.StiText
   Public Text58 As Stimulsoft.Report.Components.StiText
   Public GroupHeader1 As Stimulsoft.Report.Components.StiGroupHeaderBand
   Public Text10 As Stimulsoft.Report.Components.StiText
   Public Text11 As Stimulsoft.Report.Components.StiText
   Public Data1 As Stimulsoft.Report.Components.StiDataBand
   Public Text2 As Stimulsoft.Report.Components.StiText
   Public Text8 As Stimulsoft.Report.Components.StiText
   Public Text1 As Stimulsoft.Report.Components.StiText
   Public Text9 As Stimulsoft.Report.Components.StiText
   Public Text19 As Stimulsoft.Report.Components.StiText
   Public Text27 As Stimulsoft.Report.Components.StiText
   Public Text39 As Stimulsoft.Report.Components.StiText
   Public Text40 As Stimulsoft.Report.Components.StiText
   Public Text42 As Stimulsoft.Report.Components.StiText
   Public Text36 As Stimulsoft.Report.Components.StiText
   Public Text31 As Stimulsoft.Report.Components.StiText
   Public Text60 As Stimulsoft.Report.Components.StiText
   Public Text41 As Stimulsoft.Report.Components.StiText
   Public Text84 As Stimulsoft.Report.Components.StiText
   Public GroupFooter1 As Stimulsoft.Report.Components.StiGroupFooterBand
   Public Text12 As Stimulsoft.Report.Components.StiText
   Public Text13 As Stimulsoft.Report.Components.StiText
   Public Text48 As Stimulsoft.Report.Components.StiText
   ''' <summary>
   ''' Aggregator behind the Text48 footer total. Text48_GetValue_End reads its GetValue result as
   ''' the value to print. Each other _Sum field sits beside the text component with the same number
   ''' in the same way.
   ''' </summary>
   Public Text48_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
   Public Text49 As Stimulsoft.Report.Components.StiText
   Public Text49_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
   Public Text24 As Stimulsoft.Report.Components.StiText
   Public Text24_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
   Public Text43 As Stimulsoft.Report.Components.StiText
   Public Text43_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
   Public Text81 As Stimulsoft.Report.Components.StiText
   Public Text81_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
   Public GroupFooter2 As Stimulsoft.Report.Components.StiGroupFooterBand
   Public Text16 As Stimulsoft.Report.Components.StiText
   Public Text17 As Stimulsoft.Report.Components.StiText
   Public Text50 As Stimulsoft.Report.Components.StiText
   Public Text50_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
   Public Text51 As Stimulsoft.Report.Components.StiText
   Public Text51_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
   Public Text59 As Stimulsoft.Report.Components.StiText
   Public Text33 As Stimulsoft.Report.Components.StiText
   Public Text33_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
   Public Text61 As Stimulsoft.Report.Components.StiText
   Public Text61_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
   Public Text82 As Stimulsoft.Report.Components.StiText
   Public Text82_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
   Public GroupFooterBand1 As Stimulsoft.Report.Components.StiGroupFooterBand
   Public Text52 As Stimulsoft.Report.Components.StiText
   Public Text52_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
   Public Text53 As Stimulsoft.Report.Components.StiText
   Public Text53_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
   Public Text54 As Stimulsoft.Report.Components.StiText
   Public Text34 As Stimulsoft.Report.Components.StiText
   Public Text34_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
   Public Text62 As Stimulsoft.Report.Components.StiText
   Public Text62_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
   Public Text83 As Stimulsoft.Report.Components.StiText
   Public Text83_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
   Public GroupHeaderBand2 As Stimulsoft.Report.Components.StiGroupHeaderBand
   Public Text63 As Stimulsoft.Report.Components.StiText
   Public Text64 As Stimulsoft.Report.Components.StiText
   Public Text65 As Stimulsoft.Report.Components.StiText
   Public Text69 As Stimulsoft.Report.Components.StiText
   Public HorizontalLinePrimitive1 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
   Public HorizontalLinePrimitive2 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
   Public GroupHeaderBand3 As Stimulsoft.Report.Components.StiGroupHeaderBand
   Public DataBand1 As Stimulsoft.Report.Components.StiDataBand
   Public Text70 As Stimulsoft.Report.Components.StiText
   Public Text66 As Stimulsoft.Report.Components.StiText
   Public Text67 As Stimulsoft.Report.Components.StiText
   Public Text68 As Stimulsoft.Report.Components.StiText
   Public GroupFooterBand3 As Stimulsoft.Report.Components.StiGroupFooterBand
   Public Panel1 As Stimulsoft.Report.Components.StiPanel
   Public Text75 As Stimulsoft.Report.Components.StiText
   Public Text75_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
   Public Text73 As Stimulsoft.Report.Components.StiText
   Public Text73_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
   Public Text71 As Stimulsoft.Report.Components.StiText
   Public Text72 As Stimulsoft.Report.Components.StiText
   Public GroupHeaderBand4 As Stimulsoft.Report.Components.StiGroupHeaderBand
   Public HorizontalLinePrimitive4 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
   Public DataBand2 As Stimulsoft.Report.Components.StiDataBand
   Public Text78 As Stimulsoft.Report.Components.StiText
   Public Text79 As Stimulsoft.Report.Components.StiText
   Public Text80 As Stimulsoft.Report.Components.StiText
   Public GroupFooterBand4 As Stimulsoft.Report.Components.StiGroupFooterBand
   Public Panel2 As Stimulsoft.Report.Components.StiPanel
   Public Text74 As Stimulsoft.Report.Components.StiText
   Public Text74_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
   Public Text76 As Stimulsoft.Report.Components.StiText
   Public Text76_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
   Public Text77 As Stimulsoft.Report.Components.StiText
   Public HorizontalLinePrimitive3 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
   Public ReportSummary1 As Stimulsoft.Report.Components.StiReportSummaryBand
   Public Text56 As Stimulsoft.Report.Components.StiText
   Public Text55 As Stimulsoft.Report.Components.StiText
   Public Text57 As Stimulsoft.Report.Components.StiText
   Public HorizontalLine1 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
   Public HorizontalLine2 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
   Public HorizontalLine3 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
   Public Rectangle1 As Stimulsoft.Report.Components.StiRectanglePrimitive
   Public VerticalLine1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
   Public VerticalLine2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
   Public VerticalLine3 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
   Public VerticalLine4 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
   Public VerticalLine5 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
   Public VerticalLine7 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
   Public VerticalLine9 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
   Public VerticalLine10 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
   Public VerticalLine12 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
   Public VerticalLine13 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
   Public VerticalLine8 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
   Public VerticalLinePrimitive1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
   Public Page1_Watermark As Stimulsoft.Report.Components.StiWatermark
   Public Lista_stoc_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings
   ''' <summary>
   ''' Row source for every stoc.* value read below. Each handler reads whichever stoc row the
   ''' engine has current when it calls that handler.
   ''' </summary>
   Public stoc As stocDataSource
   Public wtrec As wtrecDataSource
   Public wtrec1 As wtrec1DataSource

    ''' <summary>
    ''' Runs InitializeComponent. The handlers below reach component fields and the stoc source, so
    ''' they rely on this call having run first.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Title line made of a fixed caption plus the period string, with both spaces kept. For
    ''' example, var_per "Q1" prints "Lista stoc perioada  Q1".
    ''' </summary>
    Public Sub Text7__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Lista stoc perioada  " & StiReport.ToString(sender, var_per, True)
    End Sub

    ''' <summary>
    ''' Prints var_densoc alone, converted through StiReport.ToString so that a non-string value
    ''' still yields text.
    ''' </summary>
    Public Sub Text46__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = StiReport.ToString(sender, var_densoc, True)
    End Sub

    Public Sub Text47__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cod fiscal : " & StiReport.ToString(sender, var_cf, True)
    End Sub


    ''' <summary>
    ''' The '#%#' prefix together with StoreToPrinted marks this text to be resolved after
    ''' rendering, because TotalPageCount is known only once every page exists. Text44_GetValue_End
    ''' then builds the string that is printed.
    ''' </summary>
    Public Sub Text44__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#pagina {PageNumber}/{TotalPageCount}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Final page caption built from the engine's page counters. Page 2 of 5 gives "pagina 2/5".
    ''' </summary>
    Public Function Text44_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
        Return "pagina " & StiReport.ToString(sender, PageNumber, True) & "/" & StiReport.ToString(sender, TotalPageCount, True)
    End Function


    Public Sub Text45__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "(c) Example Software   www.example-software.example" & vbCrLf
    End Sub

    ''' <summary>
    ''' Column captions from here to Text35 are constant strings. The four "Cantitate" and four
    ''' "Valoare" captions match the four headings SOLD INITIAL, RULAJ INTRARE, RULAJ IESIRE and
    ''' SOLD FINAL.
    ''' </summary>
    Public Sub Text3__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Nr.crt"
    End Sub

    Public Sub Text4__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Denumire Articol"
    End Sub

    Public Sub Text5__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cod" & vbCrLf & "Art"
    End Sub

    Public Sub Text18__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "U.M."
    End Sub

    Public Sub Text20__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "PRET U." & vbCrLf & "ARTICOL" & vbCrLf & "FURNIZOR"
    End Sub

    Public Sub Text25__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "SOLD INITIAL"
    End Sub

    Public Sub Text29__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "RULAJ INTRARE"
    End Sub

    Public Sub Text37__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Valoare"
    End Sub

    Public Sub Text38__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cantitate"
    End Sub

    Public Sub Text22__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "RULAJ IESIRE"
    End Sub

    Public Sub Text23__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Valoare"
    End Sub

    Public Sub Text26__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cantitate"
    End Sub

    Public Sub Text28__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "SOLD FINAL"
    End Sub

    Public Sub Text30__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cantitate"
    End Sub

    Public Sub Text32__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Valoare"
    End Sub

    Public Sub Text21__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cantitate"
    End Sub
    Public Sub Text35__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Valoare"
    End Sub
    ''' <summary>
    ''' Shows the raw CANT through ToString, without the CheckExcelValue and TextFormat steps that
    ''' the value cells use. Its output therefore follows default string conversion rather than a
    ''' configured number format.
    ''' </summary>
    Public Sub Text6__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = StiReport.ToString(sender, stoc.CANT, True)
    End Sub


    ''' <summary>
    ''' Grouping key ID_GEST. Rows with equal keys belong to one group, so the key must stay in step
    ''' with GetData1_Sort1, which orders rows on the same field and keeps each value contiguous.
    ''' </summary>
    Public Sub GroupHeader2__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiValueEventArgs)
        e.Value = stoc.ID_GEST
    End Sub

    Public Sub Text14__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Gestiune : "
    End Sub

    Public Sub Text15__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = StiReport.ToString(sender, stoc.DEN_GEST, True)
    End Sub

    ''' <summary>
    ''' Prints the same ID_GEST used as the group key, next to the name shown by Text15.
    ''' </summary>
    Public Sub Text58__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = StiReport.ToString(sender, stoc.ID_GEST, True)
    End Sub

    ''' <summary>
    ''' Grouping key CONT_PROD. GetData1_Sort3 orders on this field right after ID_GEST, so accounts
    ''' stay together inside each ID_GEST run.
    ''' </summary>
    Public Sub GroupHeader1__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiValueEventArgs)
        e.Value = stoc.CONT_PROD
    End Sub

    Public Sub Text10__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cont : "
    End Sub

    Public Sub Text11__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = StiReport.ToString(sender, stoc.CONT_PROD, True)
    End Sub

    ''' <summary>
    ''' Keeps a row only when ALES converts to the Decimal 1. ALES 1 passes, while 0 or 2 is
    ''' dropped. Dropped rows get no line number and are left out of the Sum(Data1, ...) totals.
    ''' </summary>
    Public Sub Data1__GetFilter(sender As System.Object, e As Stimulsoft.Report.Events.StiFilterEventArgs)
        e.Value = (CDec(StiReport.ChangeType(stoc.ALES, GetType(Decimal), True)) = 1D)
    End Sub

    ''' <summary>
    ''' The three sort keys return ID_GEST, CONT_PROD and DENUMIRE in that order. Articles are
    ''' therefore listed alphabetically inside each account, which in turn sits inside each ID_GEST.
    ''' </summary>
    Public Function GetData1_Sort1() As Object
        Return stoc.ID_GEST
    End Function

    Public Function GetData1_Sort3() As Object
        Return stoc.CONT_PROD
    End Function

    Public Function GetData1_Sort5() As Object
        Return stoc.DENUMIRE
    End Function

    ''' <summary>
    ''' Unit price PRET_I. CheckExcelValue runs first and the component's own TextFormat formats its
    ''' result, the same two steps the numeric cells below take.
    ''' </summary>
    Public Sub Text2__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text2.TextFormat.Format(CheckExcelValue(sender, stoc.PRET_I))
    End Sub

    Public Sub Text8__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = StiReport.ToString(sender, Me.Line, True) & "."
    End Sub

    Public Sub Text1__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = StiReport.ToString(sender, stoc.DENUMIRE, True)
    End Sub

    Public Sub Text9__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = StiReport.ToString(sender, stoc.ID_PROD, True)
    End Sub

    Public Sub Text19__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = StiReport.ToString(sender, stoc.UM, True)
    End Sub


    ''' <summary>
    ''' Tests the same derived quantity that Text27__GetValue prints. When CANT - INTRARE + IESIRE
    ''' is below zero, the text turns red on a transparent background in regular Arial 8. For
    ''' example, CANT 2, INTRARE 5, IESIRE 1 gives -2. Zero or positive results leave the styling
    ''' unchanged. Change this formula together with Text27__GetValue, Text41 and the Text43/Text81
    ''' expressions.
    ''' </summary>
    Private Sub Text27_Conditions(sender As Object, e As System.EventArgs)
        If stoc.CANT - stoc.INTRARE + stoc.IESIRE < 0 Then
            DirectCast(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            DirectCast(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8.0F), StiConditionPermissions.All)
            DirectCast(sender, StiComponent).Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Quantity that becomes CANT once INTRARE is added and IESIRE subtracted. For example, CANT
    ''' 10, INTRARE 4, IESIRE 7 gives 10 - 4 + 7 = 13.
    ''' </summary>
    Public Sub Text27__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text27.TextFormat.Format(CheckExcelValue(sender, stoc.CANT - stoc.INTRARE + stoc.IESIRE))
    End Sub

    ''' <summary>
    ''' Quantity of IESIRE for the row, formatted through the same two-step path.
    ''' </summary>
    Public Sub Text39__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text39.TextFormat.Format(CheckExcelValue(sender, stoc.IESIRE))
    End Sub

    ''' <summary>
    ''' Value of INTRARE at PRET_I, rounded to two decimals for each row with Math.Round's default
    ''' to-even midpoint rule. For example, 1.25 × 3 = 3.75. The Text48 total rounds each row the
    ''' same way, so the footer adds exactly the figures shown.
    ''' </summary>
    Public Sub Text40__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text40.TextFormat.Format(CheckExcelValue(sender, Math.Round(stoc.PRET_I * stoc.INTRARE, 2)))
    End Sub

    ''' <summary>
    ''' Value of IESIRE at PRET_I, rounded for each row. For example, 2.40 × 5 = 12.00. It matches
    ''' the expression summed by Text49.
    ''' </summary>
    Public Sub Text42__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text42.TextFormat.Format(CheckExcelValue(sender, Math.Round(stoc.PRET_I * stoc.IESIRE, 2)))
    End Sub


    ''' <summary>
    ''' Quantity of INTRARE for the row.
    ''' </summary>
    Public Sub Text36__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text36.TextFormat.Format(CheckExcelValue(sender, stoc.INTRARE))
    End Sub


    ''' <summary>
    ''' Same styling as Text27_Conditions but tests CANT itself and applies bold Arial 8. For
    ''' example, CANT -3 turns red and bold, while CANT 0 keeps the normal look.
    ''' </summary>
    Private Sub Text31_Conditions(sender As Object, e As System.EventArgs)
        If stoc.CANT < 0 Then
            DirectCast(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            DirectCast(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8.0F, FontStyle.Bold), StiConditionPermissions.All)
            DirectCast(sender, StiComponent).Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Quantity CANT, formatted through CheckExcelValue and TextFormat, unlike the plain ToString
    ''' used by Text6.
    ''' </summary>
    Public Sub Text31__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text31.TextFormat.Format(CheckExcelValue(sender, stoc.CANT))
    End Sub

    ''' <summary>
    ''' Value of CANT at PRET_I, rounded for each row. For example, 2.5 × 4 = 10.00. Text24 sums the
    ''' same rounded expression.
    ''' </summary>
    Public Sub Text60__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text60.TextFormat.Format(CheckExcelValue(sender, Math.Round(stoc.PRET_I * stoc.CANT, 2)))
    End Sub

    ''' <summary>
    ''' Value of the derived quantity at PRET_I. For example, PRET_I 2 with CANT 10, INTRARE 4,
    ''' IESIRE 7 gives 2 × 13 = 26.00. Text43 and Text81 sum this same expression.
    ''' </summary>
    Public Sub Text41__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text41.TextFormat.Format(CheckExcelValue(sender, Math.Round(stoc.PRET_I * (stoc.CANT - stoc.INTRARE + stoc.IESIRE), 2)))
    End Sub
    ''' <summary>
    ''' Prints COD_REPER as text, with no number formatting.
    ''' </summary>
    Public Sub Text84__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = StiReport.ToString(sender, stoc.COD_REPER, True)
    End Sub
    ''' <summary>
    ''' Footer caption; Text13 places the CONT_PROD value after it.
    ''' </summary>
    Public Sub Text12__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL cont : "
    End Sub
    Public Sub Text13__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = StiReport.ToString(sender, stoc.CONT_PROD, True)
    End Sub

    ''' <summary>
    ''' Placeholder expression that mirrors the per-row Text40 formula. The printed value is not
    ''' this string but the result of Text48_GetValue_End.
    ''' </summary>
    Public Sub Text48__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(Math.Round((stoc.INTRARE)*(stoc.PRET_I),2)))}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Reads the accumulated total from Text48_Sum, converts it to Decimal, then applies
    ''' CheckExcelValue and the component's format. Rows worth 3.75 and 1.20 give 4.95.
    ''' </summary>
    Public Function Text48_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
        Return Text48.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text48_Sum.GetValue(), GetType(Decimal), True))))
    End Function


    ''' <summary>
    ''' Deferred total matching the per-row Text42 value: rounded IESIRE × PRET_I, summed over the
    ''' rows Data1 keeps.
    ''' </summary>
    Public Sub Text49__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(Math.Round((stoc.IESIRE)*(stoc.PRET_I),2)))}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Converts the Text49_Sum result to Decimal and formats it, the same way Text48_GetValue_End
    ''' does.
    ''' </summary>
    Public Function Text49_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
        Return Text49.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text49_Sum.GetValue(), GetType(Decimal), True))))
    End Function


    ''' <summary>
    ''' Deferred total matching Text60: rounded CANT × PRET_I for each row, summed over Data1.
    ''' </summary>
    Public Sub Text24__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(Math.Round(stoc.CANT*stoc.PRET_i,2)))}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Final text for Text24, taken from Text24_Sum after conversion to Decimal and formatting.
    ''' </summary>
    Public Function Text24_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
        Return Text24.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text24_Sum.GetValue(), GetType(Decimal), True))))
    End Function


    ''' <summary>
    ''' Deferred total matching Text41: the derived quantity CANT - INTRARE + IESIRE at PRET_I,
    ''' rounded for each row before summing.
    ''' </summary>
    Public Sub Text43__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(Math.Round((stoc.CANT-stoc.INTRARE+stoc.IESIRE)*(stoc.PRET_I),2)))}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Final text for Text43, read from Text43_Sum and formatted like the other footer totals.
    ''' </summary>
    Public Function Text43_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
        Return Text43.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text43_Sum.GetValue(), GetType(Decimal), True))))
    End Function


    ''' <summary>
    ''' Carries the same expression as Text43, so given the same rows both print the same figure.
    ''' Its value comes from its own Text81_Sum.
    ''' </summary>
    Public Sub Text81__GetValue(sender As System.Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(Math.Round((stoc.CANT-stoc.INTRARE+stoc.IESIRE)*(stoc.PRET_I),2)))}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Final text for Text81, read from Text81_Sum after conversion to Decimal, then passed through
    ''' CheckExcelValue and TextFormat.
    ''' </summary>
    Public Function Text81_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
        Return Text81.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text81_Sum.GetValue(), GetType(Decimal), True))))
    End Function


End Class
