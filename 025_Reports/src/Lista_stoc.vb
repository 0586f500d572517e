' Builds a stock list report on the Stimulsoft engine from the rows of the stoc data source. Data1
' prints one line per article with opening, incoming, outgoing and final quantities, the unit
' price and two rounded values. Those rows are grouped by stoc.ID_GEST and stoc.CONT_PROD. On
' every Data1 row, Data1__Rendering feeds six decimal Sum accumulators, two at each level:
' account, gestiune and the whole report. Each pair is reset by a BeginRender handler. The
' matching EndRender handler then attaches a _GetValue_End function that formats the finished sum
' into a text whose first value was a "#%#" placeholder. The caller fills var_per, var_cf and
' var_densoc before rendering, and the title texts read them.
Imports System.Drawing
Imports System.Drawing.Color
Imports Stimulsoft.Base
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Dictionary
Imports Stimulsoft.Report.Events

Partial Public Class Lista_stoc
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Period text shown in the title after "Lista stoc perioada "; it is read as it stands, with
    ''' no parsing.
    ''' </summary>
    Public var_per As String
    ''' <summary>
    ''' Fiscal code printed after "Cod fiscal : " in the title band.
    ''' </summary>
    Public var_cf As String
    ''' <summary>
    ''' Text printed alone by Text46 in the title band.
    ''' </summary>
    Public var_densoc As String
    Public wversDemo As Integer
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
    Public Text21 As Stimulsoft.Report.Components.StiText
    Public Text22 As Stimulsoft.Report.Components.StiText
    Public Text23 As Stimulsoft.Report.Components.StiText
    Public Text25 As Stimulsoft.Report.Components.StiText
    Public Text26 As Stimulsoft.Report.Components.StiText
    Public Text28 As Stimulsoft.Report.Components.StiText
    Public Text29 As Stimulsoft.Report.Components.StiText
    Public Text30 As Stimulsoft.Report.Components.StiText
    Public Text32 As Stimulsoft.Report.Components.StiText
    Public Text33 As Stimulsoft.Report.Components.StiText
    Public Text34 As Stimulsoft.Report.Components.StiText
    Public Text37 As Stimulsoft.Report.Components.StiText
    Public Text38 As Stimulsoft.Report.Components.StiText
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
    Public StartPointPrimitive7 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive7 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive8 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive8 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive10 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive9 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive9 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive10 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive1 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive11 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive11 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public Text6 As Stimulsoft.Report.Components.StiText
    Public GroupHeader2 As Stimulsoft.Report.Components.StiGroupHeaderBand
    Public Text14 As Stimulsoft.Report.Components.StiText
    Public Text15 As Stimulsoft.Report.Components.StiText
    Public Text58 As Stimulsoft.Report.Components.StiText
    Public GroupHeader1 As Stimulsoft.Report.Components.StiGroupHeaderBand
    Public Text10 As Stimulsoft.Report.Components.StiText
    Public Text11 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Detail band; its Rendering, BeginRender and EndRender handlers below drive every total in
    ''' the report.
    ''' </summary>
    Public Data1 As Stimulsoft.Report.Components.StiDataBand
    Public Text2 As Stimulsoft.Report.Components.StiText
    Public Text8 As Stimulsoft.Report.Components.StiText
    Public Text1 As Stimulsoft.Report.Components.StiText
    Public Text9 As Stimulsoft.Report.Components.StiText
    Public Text19 As Stimulsoft.Report.Components.StiText
    Public Text24 As Stimulsoft.Report.Components.StiText
    Public Text27 As Stimulsoft.Report.Components.StiText
    Public Text31 As Stimulsoft.Report.Components.StiText
    Public Text39 As Stimulsoft.Report.Components.StiText
    Public Text40 As Stimulsoft.Report.Components.StiText
    Public Text42 As Stimulsoft.Report.Components.StiText
    Public GroupFooter1 As Stimulsoft.Report.Components.StiGroupFooterBand
    Public Text12 As Stimulsoft.Report.Components.StiText
    Public Text13 As Stimulsoft.Report.Components.StiText
    Public Text48 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Each *_Sum field accumulates rounded row values for the text of the same name; Init clears
    ''' it and CalcItem adds one item.
    ''' </summary>
    Public Text48_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text43 As Stimulsoft.Report.Components.StiText
    Public Text43_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public GroupFooter2 As Stimulsoft.Report.Components.StiGroupFooterBand
    Public Text16 As Stimulsoft.Report.Components.StiText
    Public Text17 As Stimulsoft.Report.Components.StiText
    Public Text50 As Stimulsoft.Report.Components.StiText
    Public Text50_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text59 As Stimulsoft.Report.Components.StiText
    Public Text49 As Stimulsoft.Report.Components.StiText
    Public Text49_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public ReportSummary1 As Stimulsoft.Report.Components.StiReportSummaryBand
    Public Text56 As Stimulsoft.Report.Components.StiText
    Public Text52 As Stimulsoft.Report.Components.StiText
    Public Text52_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text54 As Stimulsoft.Report.Components.StiText
    Public Text55 As Stimulsoft.Report.Components.StiText
    Public Text57 As Stimulsoft.Report.Components.StiText
    Public Text51 As Stimulsoft.Report.Components.StiText
    Public Text51_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public HorizontalLine1 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLine2 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLine3 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public Rectangle1 As Stimulsoft.Report.Components.StiRectanglePrimitive
    Public VerticalLine1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine3 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine4 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine5 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine6 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine7 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine8 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine9 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public Page1_Watermark As Stimulsoft.Report.Components.StiWatermark

    'Printer settings.
    Public Lista_stoc_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings

    ''' <summary>
    ''' Current row of the report data; every data-bound handler below reads its fields, so each
    ''' result depends on which row the engine is positioned on.
    ''' </summary>
    Public stoc As stocDataSource

    ''' <summary>
    ''' Component tree, event wiring and printer settings are set up by InitializeComponent, which
    ''' must run before any handler can fire.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The period value is converted with ToString for the sender component and padded with a
    ''' trailing space, e.g. "Lista stoc perioada " &amp; var_per &amp; " ".
    ''' </summary>
    Public Sub Text7__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Lista stoc perioada " + ToString(sender, var_per, True) + " "
    End Sub
    Public Sub Text46__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_densoc, True)
    End Sub
    ''' <summary>
    ''' A null var_cf passes through ToString, so the handler itself raises no error for it.
    ''' </summary>
    Public Sub Text47__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cod fiscal : " + ToString(sender, var_cf, True)
    End Sub
    ''' <summary>
    ''' The "#%#" prefix with StoreToPrinted leaves a placeholder whose page tokens cannot be
    ''' resolved yet; Lista_stocWordsToEnd__EndRender later swaps in Text44_GetValue_End.
    ''' </summary>
    Public Sub Text44__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#pagina {PageNumber} din {TotalPageCount}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Runs once the total page count is known, so page 2 of 5 reads "pagina 2 din 5"; read
    ''' earlier, TotalPageCount would not yet be final.
    ''' </summary>
    Public Function Text44_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = ("pagina " + ToString(sender, PageNumber, True) + " din " + ToString(sender, TotalPageCount, True))
        Return value
    End Function
    ''' <summary>
    ''' Fixed credit line ending in CR LF, so a line break follows the text inside the component.
    ''' </summary>
    Public Sub Text45__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "(c) Contoso Data    www.contoso-data.example" & ChrW(13) & ChrW(10) & ""
    End Sub
    ''' <summary>
    ''' Fixed column captions from here to Text38; some headings are split over two texts, such as
    ''' "Cantitate" over "INITIALA", so changing one caption may need its partner changed too.
    ''' </summary>
    Public Sub Text3__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Nr.crt"
    End Sub
    Public Sub Text4__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Denumire articol"
    End Sub
    Public Sub Text5__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cod"
    End Sub
    Public Sub Text18__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "U.M."
    End Sub
    Public Sub Text20__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cantitate"
    End Sub
    Public Sub Text21__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cantitate"
    End Sub
    Public Sub Text22__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "INITIALA"
    End Sub
    Public Sub Text23__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "INTRATA"
    End Sub
    Public Sub Text25__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cantitate"
    End Sub
    Public Sub Text26__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "IESITA"
    End Sub
    Public Sub Text28__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Pret unitar"
    End Sub
    Public Sub Text29__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cantitate"
    End Sub
    Public Sub Text30__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "FINALA"
    End Sub
    Public Sub Text32__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "intrare-TVA"
    End Sub
    Public Sub Text33__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Valoare"
    End Sub
    Public Sub Text34__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "intrare"
    End Sub
    Public Sub Text37__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Valoare"
    End Sub
    Public Sub Text38__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "  initiala"
    End Sub
    ''' <summary>
    ''' Prints the row's CANT as text with no number format applied.
    ''' </summary>
    Public Sub Text6__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stoc.CANT, True)
    End Sub
    ''' <summary>
    ''' Group condition: a new gestiune group begins when stoc.ID_GEST changes between consecutive
    ''' rows.
    ''' </summary>
    Public Sub GroupHeader2__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        e.Value = stoc.ID_GEST
    End Sub
    Public Sub Text14__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Gestiune : "
    End Sub
    Public Sub Text15__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stoc.DEN_GEST, True)
    End Sub
    Public Sub Text58__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stoc.ID_GEST, True)
    End Sub
    ''' <summary>
    ''' Group condition for the inner grouping by account: a new group starts when stoc.CONT_PROD
    ''' changes.
    ''' </summary>
    Public Sub GroupHeader1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        e.Value = stoc.CONT_PROD
    End Sub
    Public Sub Text10__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cont : "
    End Sub
    Public Sub Text11__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stoc.CONT_PROD, True)
    End Sub
    ''' <summary>
    ''' These three getters give Data1 its sort keys, ID_GEST, CONT_PROD and DENUMIRE. The first two
    ''' are the GroupHeader2 and GroupHeader1 keys, so rows with the same key sit together and each
    ''' group appears once.
    ''' </summary>
    Public Function GetData1_Sort1() As Object
        Dim value As Object = stoc.ID_GEST
        Return value
    End Function
    Public Function GetData1_Sort3() As Object
        Dim value As Object = stoc.CONT_PROD
        Return value
    End Function
    Public Function GetData1_Sort5() As Object
        Dim value As Object = stoc.DENUMIRE
        Return value
    End Function

    ''' <summary>
    ''' Highlights Text2 when the computed opening quantity is negative: red text, transparent
    ''' background and regular Arial 8. Permissions value 255 is passed through to ApplyFont
    ''' unchanged, and Enabled is forced on so the highlighted text still prints.
    ''' </summary>
    Private Sub Text2_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Opening quantity is final minus inflow plus outflow. For CANT 10, INTRARE 4 and IESIRE 6
        ' that gives 12, which is not highlighted. For CANT 1, INTRARE 5 and IESIRE 0 it gives -4,
        ' which is highlighted.
        If ((stoc.CANT - stoc.INTRARE + stoc.IESIRE) < 0) Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0F), CType(255, Stimulsoft.Report.Components.StiConditionPermissions))
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same formula as Text2_Conditions; the result goes through CheckExcelValue and then Text2's
    ''' own TextFormat, so the display format is set on the component and not here.
    ''' </summary>
    Public Sub Text2__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text2.TextFormat.Format(CheckExcelValue(sender, (stoc.CANT - stoc.INTRARE + stoc.IESIRE)))
    End Sub
    ''' <summary>
    ''' Line is the engine's running row number, shown with a trailing dot, e.g. "3.".
    ''' </summary>
    Public Sub Text8__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Line, True) + "."
    End Sub
    Public Sub Text1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stoc.DENUMIRE, True)
    End Sub
    Public Sub Text9__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stoc.ID_PROD, True)
    End Sub
    Public Sub Text19__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stoc.UM, True)
    End Sub
    ''' <summary>
    ''' Incoming and outgoing quantities are formatted raw from INTRARE and IESIRE, with no rounding
    ''' applied here.
    ''' </summary>
    Public Sub Text24__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text24.TextFormat.Format(CheckExcelValue(sender, (stoc.INTRARE)))
    End Sub
    Public Sub Text27__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text27.TextFormat.Format(CheckExcelValue(sender, (stoc.IESIRE)))
    End Sub
    ''' <summary>
    ''' Same highlight as Text2_Conditions, but it tests the stored CANT directly and uses bold
    ''' Arial 8, so a negative final quantity stands out more than a negative opening one.
    ''' </summary>
    Private Sub Text31_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If ((stoc.CANT) < 0) Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0F, FontStyle.Bold), CType(255, Stimulsoft.Report.Components.StiConditionPermissions))
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = True
        End If
    End Sub

    Public Sub Text31__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text31.TextFormat.Format(CheckExcelValue(sender, (stoc.CANT)))
    End Sub
    ''' <summary>
    ''' Unit price is shown as stored, unrounded; the rounding happens only in the value columns
    ''' derived from it.
    ''' </summary>
    Public Sub Text39__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text39.TextFormat.Format(CheckExcelValue(sender, (stoc.PRET_I)))
    End Sub
    ''' <summary>
    ''' Incoming value is PRET_I times INTRARE, rounded to 2 decimals. For a price of 2.5 and 3
    ''' units the result is 7.5. Data1__Rendering sums the same rounded expression, so the totals
    ''' match these row figures.
    ''' </summary>
    Public Sub Text40__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text40.TextFormat.Format(CheckExcelValue(sender, (Math.Round((stoc.PRET_I) * (stoc.INTRARE), 2))))
    End Sub
    ''' <summary>
    ''' Opening value is PRET_I times the opening quantity from Text2, rounded to 2 decimals. For a
    ''' price of 2 and an opening quantity of 12 it gives 24; a negative opening quantity gives a
    ''' negative value.
    ''' </summary>
    Public Sub Text42__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text42.TextFormat.Format(CheckExcelValue(sender, (Math.Round((stoc.PRET_I) * (stoc.CANT - stoc.INTRARE + stoc.IESIRE), 2))))
    End Sub
    Public Sub Text12__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL cont : "
    End Sub
    Public Sub Text13__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stoc.CONT_PROD, True)
    End Sub
    ''' <summary>
    ''' Placeholder for the account total of incoming value; the "#%#" prefix marks it for deferred
    ''' fill, and GroupHeader1__EndRender later routes the real text to Text48_GetValue_End.
    ''' </summary>
    Public Sub Text48__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(Math.Round((stoc.INTRARE)*(stoc.PRET_I),2)))}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' ChangeType turns whatever the Sum service returns into Decimal before the Excel check and
    ''' TextFormat are applied, so the formatting always receives a Decimal.
    ''' </summary>
    Public Function Text48_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = Text48.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Me.Text48_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return value
    End Function
    ''' <summary>
    ''' Account total of opening value; it follows the same placeholder-then-EndRender path as
    ''' Text48 and reads Text43_Sum.
    ''' </summary>
    Public Sub Text43__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(Math.Round((stoc.CANT-stoc.INTRARE+stoc.IESIRE)*(stoc.PRET_I),2)))}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text43_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = Text43.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Me.Text43_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return value
    End Function
    Public Sub Text16__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL gestiune : "
    End Sub
    Public Sub Text17__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stoc.DEN_GEST, True)
    End Sub
    ''' <summary>
    ''' Gestiune-level copy of the incoming value total; its accumulator Text50_Sum is reset by
    ''' GroupHeader2, not GroupHeader1, so it spans every account within one gestiune.
    ''' </summary>
    Public Sub Text50__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(Math.Round((stoc.INTRARE)*(stoc.PRET_I),2)))}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text50_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = Text50.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Me.Text50_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return value
    End Function
    Public Sub Text59__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stoc.ID_GEST, True)
    End Sub
    ''' <summary>
    ''' Gestiune-level opening value total, reset together with Text50 at each GroupHeader2 start.
    ''' </summary>
    Public Sub Text49__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(Math.Round((stoc.CANT-stoc.INTRARE+stoc.IESIRE)*(stoc.PRET_I),2)))}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text49_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = Text49.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Me.Text49_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return value
    End Function
    Public Sub Text56__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Director economic :"
    End Sub
    ''' <summary>
    ''' Report-level incoming value total; Text52_Sum is reset only when Data1 begins rendering, so
    ''' it runs across all groups.
    ''' </summary>
    Public Sub Text52__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(Math.Round((stoc.INTRARE)*(stoc.PRET_I),2)))}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text52_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = Text52.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Me.Text52_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return value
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
    ''' <summary>
    ''' Report-level opening value total, paired with Text52 and reset at the same point.
    ''' </summary>
    Public Sub Text51__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(Math.Round((stoc.CANT-stoc.INTRARE+stoc.IESIRE)*(stoc.PRET_I),2)))}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text51_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String = Text51.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Me.Text51_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return value
    End Function

    ''' <summary>
    ''' Reset has to happen at the start of each account group, or the sums would carry over from
    ''' the previous account. The text is also blanked so that the old formatted total cannot be
    ''' reused before EndRender rebinds it.
    ''' </summary>
    Public Sub GroupHeader1__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text48_Sum.Init()
        CType(Text48, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text43_Sum.Init()
        CType(Text43, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""

    End Sub
    ''' <summary>
    ''' After the group's rows are done, both texts are pointed at their _GetValue_End functions, so
    ''' the printed totals are read from accumulators that are now complete.
    ''' </summary>
    Public Sub GroupHeader1__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        CType(Text48, Stimulsoft.Report.Components.StiSimpleText).SetText(New StiGetValue(AddressOf Text48_GetValue_End))
        CType(Text43, Stimulsoft.Report.Components.StiSimpleText).SetText(New StiGetValue(AddressOf Text43_GetValue_End))

    End Sub
    ''' <summary>
    ''' Same reset as GroupHeader1__BeginRender, applied to the gestiune-level pair when a new
    ''' ID_GEST group starts.
    ''' </summary>
    Public Sub GroupHeader2__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text50_Sum.Init()
        CType(Text50, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text49_Sum.Init()
        CType(Text49, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""

    End Sub
    ''' <summary>
    ''' Binds the gestiune totals to their end functions once the group has rendered.
    ''' </summary>
    Public Sub GroupHeader2__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        CType(Text50, Stimulsoft.Report.Components.StiSimpleText).SetText(New StiGetValue(AddressOf Text50_GetValue_End))
        CType(Text49, Stimulsoft.Report.Components.StiSimpleText).SetText(New StiGetValue(AddressOf Text49_GetValue_End))

    End Sub
    ''' <summary>
    ''' Clears the report-wide pair when Data1 starts rendering. Unlike the group pairs, nothing
    ''' else resets them, so they gather every row that Data1__Rendering sees.
    ''' </summary>
    Public Sub Data1__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text52_Sum.Init()
        CType(Text52, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text51_Sum.Init()
        CType(Text51, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""

    End Sub
    ''' <summary>
    ''' Binds the report-wide totals to their end functions once Data1 has finished.
    ''' </summary>
    Public Sub Data1__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        CType(Text52, Stimulsoft.Report.Components.StiSimpleText).SetText(New StiGetValue(AddressOf Text52_GetValue_End))
        CType(Text51, Stimulsoft.Report.Components.StiSimpleText).SetText(New StiGetValue(AddressOf Text51_GetValue_End))

    End Sub
    ''' <summary>
    ''' Every row adds to all three levels at once. Each item is rounded before it is summed, so two
    ''' rows of 1.004 add 1.00 twice for a total of 2.00, not the 2.01 that rounding the 2.008 total
    ''' would give. Editing one formula without the matching Text40 or Text42 expression, or its
    ''' "#%#" text, would make the totals disagree with the rows.
    ''' </summary>
    Public Sub Data1__Rendering(ByVal sender As Object, ByVal e As System.EventArgs)
        Text48_Sum.CalcItem(Math.Round((stoc.INTRARE) * (stoc.PRET_I), 2))
        Text43_Sum.CalcItem(Math.Round((stoc.CANT - stoc.INTRARE + stoc.IESIRE) * (stoc.PRET_I), 2))
        Text50_Sum.CalcItem(Math.Round((stoc.INTRARE) * (stoc.PRET_I), 2))
        Text49_Sum.CalcItem(Math.Round((stoc.CANT - stoc.INTRARE + stoc.IESIRE) * (stoc.PRET_I), 2))
        Text52_Sum.CalcItem(Math.Round((stoc.INTRARE) * (stoc.PRET_I), 2))
        Text51_Sum.CalcItem(Math.Round((stoc.CANT - stoc.INTRARE + stoc.IESIRE) * (stoc.PRET_I), 2))


    End Sub
    ''' <summary>
    ''' Binds the page-number text to Text44_GetValue_End at the end of the render, when
    ''' TotalPageCount is final.
    ''' </summary>
    Public Sub Lista_stocWordsToEnd__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        CType(Text44, Stimulsoft.Report.Components.StiSimpleText).SetText(New StiGetValue(AddressOf Text44_GetValue_End))
    End Sub

End Class
