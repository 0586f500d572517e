' Builds a stock listing report on the Stimulsoft report engine: the class is a StiReport whose
' layout components are public fields and whose handlers supply each text's value, the row filter,
' the sort keys and conditional formatting. Rows come from the stoc data source and are kept only
' when ALES converts to 1. Rows are nested under group headers for warehouse, account, subgroup
' and VAT rate. For each row the handlers derive quantities and values for the initial balance,
' inflows, outflows and final balance, and group footers total the rounded row values through Sum
' function services. The caller sets var_per, var_cf and var_densoc before rendering, because the
' title texts read them while the report is built.
Imports System.Data.OleDb
Imports System.Data
Imports Microsoft.VisualBasic
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Resources
Imports Stimulsoft.Controls
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Dictionary
Imports Stimulsoft.Report.Export
Imports Stimulsoft.Report.Chart
Imports Stimulsoft.Report.Engine


Public Partial Class Lista_stoc
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Period text appended to the title caption by Text7__GetValue; it is read at render time, so
    ''' it must be assigned before the report is rendered.
    ''' </summary>
    Public var_per As String
    ''' <summary>
    ''' Fiscal code printed after the "Cod fiscal : " label by Text47__GetValue.
    ''' </summary>
    Public var_cf As String
    ''' <summary>
    ''' Printed as is by Text46__GetValue in the report title band.
    ''' </summary>
    Public var_densoc As String


    Public wversDemo As Integer 'version de evaluare

    ''' <summary>
    ''' The handlers below read formatting back from these fields, for example Text2.TextFormat, so
    ''' the fields must refer to the live components when rendering starts.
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
    Public Text21 As Stimulsoft.Report.Components.StiText
    Public Text22 As Stimulsoft.Report.Components.StiText
    Public Text23 As Stimulsoft.Report.Components.StiText
    Public Text26 As Stimulsoft.Report.Components.StiText
    Public Text28 As Stimulsoft.Report.Components.StiText
    Public Text30 As Stimulsoft.Report.Components.StiText
    Public Text32 As Stimulsoft.Report.Components.StiText
    Public Text41 As Stimulsoft.Report.Components.StiText
    Public Text43 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Start and end point primitives mark the two ends of line primitives that can span several
    ''' bands; each numbered start point pairs with the end point of the same number.
    ''' </summary>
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
    Public StartPointPrimitive12 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive12 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public Text6 As Stimulsoft.Report.Components.StiText
    Public GroupHeader2 As Stimulsoft.Report.Components.StiGroupHeaderBand
    Public Text14 As Stimulsoft.Report.Components.StiText
    Public Text15 As Stimulsoft.Report.Components.StiText
    Public Text58 As Stimulsoft.Report.Components.StiText
    Public GroupHeader1 As Stimulsoft.Report.Components.StiGroupHeaderBand
    Public Text10 As Stimulsoft.Report.Components.StiText
    Public Text11 As Stimulsoft.Report.Components.StiText
    Public GroupHeaderBand2 As Stimulsoft.Report.Components.StiGroupHeaderBand
    Public Text72 As Stimulsoft.Report.Components.StiText
    Public GroupHeaderBand1 As Stimulsoft.Report.Components.StiGroupHeaderBand
    Public Text71 As Stimulsoft.Report.Components.StiText
    Public Text73 As Stimulsoft.Report.Components.StiText
    Public Data1 As Stimulsoft.Report.Components.StiDataBand
    Public Text2 As Stimulsoft.Report.Components.StiText
    Public Text8 As Stimulsoft.Report.Components.StiText
    Public Text1 As Stimulsoft.Report.Components.StiText
    Public Text9 As Stimulsoft.Report.Components.StiText
    Public Text19 As Stimulsoft.Report.Components.StiText
    Public Text24 As Stimulsoft.Report.Components.StiText
    Public Text27 As Stimulsoft.Report.Components.StiText
    Public Text39 As Stimulsoft.Report.Components.StiText
    Public Text40 As Stimulsoft.Report.Components.StiText
    Public Text42 As Stimulsoft.Report.Components.StiText
    Public Text36 As Stimulsoft.Report.Components.StiText
    Public Text31 As Stimulsoft.Report.Components.StiText
    Public Text60 As Stimulsoft.Report.Components.StiText
    Public Text61 As Stimulsoft.Report.Components.StiText
    Public GroupFooterBand3 As Stimulsoft.Report.Components.StiGroupFooterBand
    Public Text74 As Stimulsoft.Report.Components.StiText
    Public Text75 As Stimulsoft.Report.Components.StiText
    Public Text77 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Each field ending in _Sum is the accumulator for the text of the same number; its GetValue
    ''' result is read only in that text's GetValue_End function.
    ''' </summary>
    Public Text77_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text78 As Stimulsoft.Report.Components.StiText
    Public Text78_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text79 As Stimulsoft.Report.Components.StiText
    Public Text79_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text80 As Stimulsoft.Report.Components.StiText
    Public Text80_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public GroupFooterBand1 As Stimulsoft.Report.Components.StiGroupFooterBand
    Public GroupFooter1 As Stimulsoft.Report.Components.StiGroupFooterBand
    Public Text12 As Stimulsoft.Report.Components.StiText
    Public Text13 As Stimulsoft.Report.Components.StiText
    Public Text48 As Stimulsoft.Report.Components.StiText
    Public Text48_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text49 As Stimulsoft.Report.Components.StiText
    Public Text49_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text33 As Stimulsoft.Report.Components.StiText
    Public Text33_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text62 As Stimulsoft.Report.Components.StiText
    Public Text62_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public GroupFooter2 As Stimulsoft.Report.Components.StiGroupFooterBand
    Public Text16 As Stimulsoft.Report.Components.StiText
    Public Text17 As Stimulsoft.Report.Components.StiText
    Public Text50 As Stimulsoft.Report.Components.StiText
    Public Text50_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text51 As Stimulsoft.Report.Components.StiText
    Public Text51_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text59 As Stimulsoft.Report.Components.StiText
    Public Text34 As Stimulsoft.Report.Components.StiText
    Public Text34_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text63 As Stimulsoft.Report.Components.StiText
    Public Text63_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public FooterBand1 As Stimulsoft.Report.Components.StiFooterBand
    Public Text64 As Stimulsoft.Report.Components.StiText
    Public Text64_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text52 As Stimulsoft.Report.Components.StiText
    Public Text52_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text53 As Stimulsoft.Report.Components.StiText
    Public Text53_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text35 As Stimulsoft.Report.Components.StiText
    Public Text35_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text56 As Stimulsoft.Report.Components.StiText
    Public Text57 As Stimulsoft.Report.Components.StiText
    Public Text55 As Stimulsoft.Report.Components.StiText
    Public Text54 As Stimulsoft.Report.Components.StiText
    Public Rectangle1 As Stimulsoft.Report.Components.StiRectanglePrimitive
    Public VerticalLine1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine3 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine4 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine5 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine6 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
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
    ''' The current row of the stock data source. Every data-bound handler reads its fields, so a
    ''' handler sees whichever row the engine has positioned it on at the moment the handler runs.
    ''' </summary>
    Public stoc As stocDataSource

    ''' <summary>
    ''' InitializeComponent has to run before any handler, because the handlers dereference the
    ''' component fields and stoc.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The title is a fixed label followed by var_per, converted through the report's ToString
    ''' helper.
    ''' </summary>
    Public Sub Text7__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Lista stoc perioada  " & ToString(sender, var_per, True)
    End Sub

    Public Sub Text46__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_densoc, True)
    End Sub

    Public Sub Text47__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cod fiscal : " & ToString(sender, var_cf, True)
    End Sub

    ''' <summary>
    ''' The "#%#" prefix with StoreToPrinted = True tells the engine to keep this expression and
    ''' finish the text after rendering, because TotalPageCount is known only once every page
    ''' exists; Text44_GetValue_End then supplies the final string.
    ''' </summary>
    Public Sub Text44__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#pagina {PageNumber} din {TotalPageCount}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Builds the deferred page caption; for example, on page 2 of a 5-page render it returns
    ''' "pagina 2 din 5".
    ''' </summary>
    Public Function Text44_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim _Text44_GetValue As String = "pagina " & ToString(sender, PageNumber, True) & " din " & ToString(sender, TotalPageCount, True)
        Return _Text44_GetValue
    End Function


    Public Sub Text45__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The fixed footer text ends in a carriage return and line feed pair, so the rendered text
        ' box carries a trailing line break.
        e.Value = "(c) Northwind Software www.northwind.example" + Chr(13) + Chr(10)
    End Sub

    ''' <summary>
    ''' Text3 through Text43 return constant column captions. The Cantitate and Valoare sub-captions
    ''' under each balance or movement block are separate texts, so one block's captions can change
    ''' without affecting the others.
    ''' </summary>
    Public Sub Text3__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Nr.crt"
    End Sub

    Public Sub Text4__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Denumire Articol"
    End Sub

    Public Sub Text5__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Chr(13) + Chr(10) splits the caption over two lines inside one header cell; Text20 and
        ' Text21 use the same pattern.
        e.Value = "Cod" + Chr(13) + Chr(10) + "Art"
    End Sub

    Public Sub Text18__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "U.M."
    End Sub

    Public Sub Text20__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "PRET U." + Chr(13) + Chr(10) + "INTRARE"
    End Sub

    ''' <summary>
    ''' This caption sits above the block filled per row by Text27 and Text61, whose figures are
    ''' derived from the final balance rather than read directly.
    ''' </summary>
    Public Sub Text25__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "SOLD INITIAL"
    End Sub

    Public Sub Text29__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "RULAJ INTRARE"
    End Sub

    Public Sub Text37__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Valoare"
    End Sub

    Public Sub Text38__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cantitate"
    End Sub

    Public Sub Text21__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "PRET U." + Chr(13) + Chr(10) + "IESIRE"
    End Sub

    Public Sub Text22__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "RULAJ IESIRE"
    End Sub

    Public Sub Text23__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Valoare"
    End Sub

    Public Sub Text26__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cantitate"
    End Sub

    Public Sub Text28__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "SOLD FINAL"
    End Sub

    Public Sub Text30__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cantitate"
    End Sub

    Public Sub Text32__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Valoare"
    End Sub

    Public Sub Text41__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cantitate"
    End Sub

    Public Sub Text43__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Valoare"
    End Sub

    ''' <summary>
    ''' Shows the raw CANT value with no number format, unlike the formatted row cells.
    ''' </summary>
    Public Sub Text6__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stoc.CANT, True)
    End Sub

    ''' <summary>
    ''' Grouping condition for the warehouse level. A new group starts whenever this value differs
    ''' from the previous row's, which is why ID_GEST is also the first sort key.
    ''' </summary>
    Public Sub GroupHeader2__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        e.Value = stoc.ID_GEST
    End Sub

    Public Sub Text14__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Gestiune : "
    End Sub

    ''' <summary>
    ''' The warehouse header prints the name here and the identifier in Text58, both taken from the
    ''' first row of the group.
    ''' </summary>
    Public Sub Text15__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stoc.DEN_GEST, True)
    End Sub

    Public Sub Text58__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stoc.ID_GEST, True)
    End Sub

    ''' <summary>
    ''' The account level nests inside the warehouse group, and CONT_PROD is the second sort key, so
    ''' each account's rows are contiguous within a warehouse.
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
    ''' Groups on the subgroup name, not on IDSGR. Rows whose names match fall into one group as
    ''' long as they are adjacent after sorting.
    ''' </summary>
    Public Sub GroupHeaderBand2__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        e.Value = stoc.DENSUBGR
    End Sub

    ''' <summary>
    ''' When the current row has IDSGR = 0, the subgroup header is made transparent, loses its
    ''' borders and is disabled, so rows with no subgroup print without a subgroup header. There is
    ''' no else branch, so other rows keep the header's designed appearance.
    ''' </summary>
    Private Sub GroupHeaderBand2_Conditions(sender As Object, e As EventArgs)
        If stoc.IDSGR = 0 Then
            DirectCast(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            DirectCast(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            DirectCast(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text72__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stoc.DENSUBGR, True)
    End Sub

    ''' <summary>
    ''' The innermost grouping level breaks on the VAT rate. Its footer, GroupFooterBand3, repeats
    ''' the rate in Text75 and totals the values for that rate.
    ''' </summary>
    Public Sub GroupHeaderBand1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        e.Value = stoc.PRTVA
    End Sub

    Public Sub Text71__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cota TVA:"
    End Sub

    Public Sub Text73__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stoc.PRTVA, True)
    End Sub

    ''' <summary>
    ''' The row filter: ALES is converted to Decimal and compared with 1D, so only rows whose ALES
    ''' equals exactly 1 reach the data band. Rows holding 0, 2 or 1.5 are all dropped.
    ''' </summary>
    Public Sub Data1__GetFilter(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiFilterEventArgs)
        e.Value = (CDec(ChangeType((stoc.ALES), GetType(Decimal), True)) = 1D)
    End Sub

    ''' <summary>
    ''' The sort keys run, in order, warehouse, account, subgroup name, subgroup id and product
    ''' name, matching the nesting of the group headers so that each group's rows arrive
    ''' contiguously. Product name is the final key, so rows inside the innermost group print
    ''' alphabetically.
    ''' </summary>
    Public Function GetData1_Sort1() As Object
        Dim _GetData1_Sort1 As Object = stoc.ID_GEST
        Return _GetData1_Sort1
    End Function

    Public Function GetData1_Sort3() As Object
        Dim _GetData1_Sort3 As Object = stoc.CONT_PROD
        Return _GetData1_Sort3
    End Function

    Public Function GetData1_Sort5() As Object
        Dim _GetData1_Sort5 As Object = stoc.DENSUBGR
        Return _GetData1_Sort5
    End Function

    Public Function GetData1_Sort7() As Object
        Dim _GetData1_Sort7 As Object = stoc.IDSGR
        Return _GetData1_Sort7
    End Function

    Public Function GetData1_Sort11() As Object
        Dim _GetData1_Sort11 As Object = stoc.DENUMIRE
        Return _GetData1_Sort11
    End Function

    ''' <summary>
    ''' The unit entry price is passed through CheckExcelValue and then formatted with Text2's own
    ''' TextFormat, the same pattern used by all the numeric row cells.
    ''' </summary>
    Public Sub Text2__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text2.TextFormat.Format(CheckExcelValue((sender), (stoc.PRET_I)))
    End Sub

    ''' <summary>
    ''' Row number taken from the report's Line counter with a period appended; for example, the
    ''' third printed row shows "3.".
    ''' </summary>
    Public Sub Text8__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Line, True) & "."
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
    ''' The price shown in this cell comes from PRET_EA, while the value columns below multiply by
    ''' PRET1 or PRET2 instead.
    ''' </summary>
    Public Sub Text24__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text24.TextFormat.Format(CheckExcelValue((sender), (stoc.PRET_EA)))
    End Sub

    ''' <summary>
    ''' Uses the same initial-quantity expression as Text27__GetValue. When the result is negative,
    ''' the cell gets red text, a transparent background and regular Arial 8. The empty else branch
    ''' leaves the designed style unchanged.
    ''' </summary>
    Private Sub Text27_Conditions(sender As Object, e As EventArgs)
        If (((stoc.CANT - stoc.INTRARE) + stoc.IESIRE) < CDec(0)) Then
            DirectCast(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            DirectCast(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8, FontStyle.Regular), Stimulsoft.Report.Components.StiConditionPermissions.All)
            DirectCast(sender, Stimulsoft.Report.Components.StiComponent).Enabled = True
        Else
        End If
    End Sub

    ''' <summary>
    ''' The initial quantity is not stored; it is rebuilt as final quantity minus inflows plus
    ''' outflows. For example, CANT = 10, INTRARE = 4 and IESIRE = 3 gives 10 - 4 + 3 = 9.
    ''' </summary>
    Public Sub Text27__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text27.TextFormat.Format(CheckExcelValue((sender), ((stoc.CANT - stoc.INTRARE) + stoc.IESIRE)))
    End Sub

    ''' <summary>
    ''' Outflow quantity for the period, shown as stored.
    ''' </summary>
    Public Sub Text39__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text39.TextFormat.Format(CheckExcelValue((sender), (stoc.IESIRE)))
    End Sub

    ''' <summary>
    ''' The inflow value is PRET1 times INTRARE, rounded to 2 decimals. Math.Round on Decimal rounds
    ''' midpoints to even, so 0.125 becomes 0.12 and 0.135 becomes 0.14.
    ''' </summary>
    Public Sub Text40__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text40.TextFormat.Format(CheckExcelValue((sender), (Math.Round(stoc.PRET1 * stoc.INTRARE, 2))))
    End Sub

    ''' <summary>
    ''' The outflow value is priced with PRET2, not PRET1; for example, PRET2 = 2.5 and IESIRE = 3
    ''' gives 7.50.
    ''' </summary>
    Public Sub Text42__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text42.TextFormat.Format(CheckExcelValue((sender), (Math.Round(stoc.PRET2 * stoc.IESIRE, 2))))
    End Sub

    ''' <summary>
    ''' Inflow quantity for the period, shown as stored.
    ''' </summary>
    Public Sub Text36__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text36.TextFormat.Format(CheckExcelValue((sender), (stoc.INTRARE)))
    End Sub

    ''' <summary>
    ''' Flags a negative final quantity: the cell gets red text, a transparent background and bold
    ''' Arial 8. Text27 uses regular weight, so a negative final balance stands out more than a
    ''' negative initial one.
    ''' </summary>
    Private Sub Text31_Conditions(sender As Object, e As EventArgs)
        If (stoc.CANT < CDec(0)) Then
            DirectCast(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            DirectCast(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8, FontStyle.Bold), Stimulsoft.Report.Components.StiConditionPermissions.All)
            DirectCast(sender, Stimulsoft.Report.Components.StiComponent).Enabled = True
        Else
        End If
    End Sub

    ''' <summary>
    ''' Final quantity shown as stored; the initial quantity in Text27 is derived from this same
    ''' field.
    ''' </summary>
    Public Sub Text31__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text31.TextFormat.Format(CheckExcelValue((sender), (stoc.CANT)))
    End Sub

    ''' <summary>
    ''' The final value is PRET2 times CANT, rounded to 2 decimals; for example, CANT = 10 and PRET2
    ''' = 2.5 gives 25.00.
    ''' </summary>
    Public Sub Text60__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text60.TextFormat.Format(CheckExcelValue((sender), (Math.Round(stoc.PRET2 * stoc.CANT, 2))))
    End Sub

    ''' <summary>
    ''' The initial value multiplies PRET1 by the derived initial quantity. For example, PRET1 = 2.5
    ''' with CANT = 10, INTRARE = 4 and IESIRE = 3 gives 2.5 * 9 = 22.50.
    ''' </summary>
    Public Sub Text61__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text61.TextFormat.Format(CheckExcelValue((sender), (Math.Round(stoc.PRET1 * ((stoc.CANT - stoc.INTRARE) + stoc.IESIRE), 2))))
    End Sub

    ''' <summary>
    ''' Starts the footer that closes each VAT-rate group; Text75 repeats the rate read from the
    ''' current row.
    ''' </summary>
    Public Sub Text74__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Total cota TVA:"
    End Sub

    Public Sub Text75__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stoc.PRTVA, True)
    End Sub

    ''' <summary>
    ''' A deferred sum over Data1 for the current group. The expression rounds each row before
    ''' adding, exactly as Text40 does, so the footer equals the sum of the printed row values. For
    ''' example, two rows of 0.125 each print as 0.12 and total 0.24, not 0.25.
    ''' </summary>
    Public Sub Text77__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(Math.Round(stoc.INTRARE*stoc.PRET1,2)))}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Reads the accumulated sum, converts it to Decimal, then applies the same CheckExcelValue and
    ''' TextFormat steps as the row cells, so totals and row values format alike.
    ''' </summary>
    Public Function Text77_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim _Text77_GetValue As String = Text77.TextFormat.Format(CheckExcelValue(( sender), (CDec(ChangeType((Text77_Sum.GetValue()), GetType(Decimal), True)))))
        Return _Text77_GetValue
    End Function

    ''' <summary>
    ''' The outflow value total mirrors the per-row formula of Text42, rounding to 2 decimals before
    ''' summing.
    ''' </summary>
    Public Sub Text78__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(Math.Round((stoc.IESIRE)*(stoc.PRET2),2)))}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Final text for the outflow value total, built from Text78_Sum in the same way as Text77.
    ''' </summary>
    Public Function Text78_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim _Text78_GetValue As String = Text78.TextFormat.Format(CheckExcelValue(( sender), (CDec(ChangeType((Text78_Sum.GetValue()), GetType(Decimal), True)))))
        Return _Text78_GetValue
    End Function


    ''' <summary>
    ''' The final value total mirrors the per-row formula of Text60, using PRET2 times CANT.
    ''' </summary>
    Public Sub Text79__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(Math.Round(stoc.CANT*stoc.PRET2,2)))}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Final text for the final-balance value total, taken from Text79_Sum.
    ''' </summary>
    Public Function Text79_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim _Text79_GetValue As String = Text79.TextFormat.Format(CheckExcelValue(( sender), (CDec(ChangeType((Text79_Sum.GetValue()), GetType(Decimal), True)))))
        Return _Text79_GetValue
    End Function


    ''' <summary>
    ''' The initial value total repeats the derived-quantity expression of Text61, so changing how
    ''' the initial quantity is computed means editing both Text61 and this string. CANT - INTRARE +
    ''' IESIRE here gives the same result as the grouped form in Text61.
    ''' </summary>
    Public Sub Text80__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(Math.Round((stoc.CANT-stoc.INTRARE+stoc.IESIRE)*stoc.PRET1,2)))}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Final text for the initial-balance value total, taken from Text80_Sum.
    ''' </summary>
    Public Function Text80_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim _Text80_GetValue As String = Text80.TextFormat.Format(CheckExcelValue(( sender), (CDec(ChangeType((Text80_Sum.GetValue()), GetType(Decimal), True)))))
        Return _Text80_GetValue
    End Function


    ''' <summary>
    ''' Starts the footer of the account group; Text13 repeats the account read from the current
    ''' row.
    ''' </summary>
    Public Sub Text12__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL cont : "
    End Sub

    Public Sub Text13__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stoc.CONT_PROD, True)
    End Sub

    ''' <summary>
    ''' Same expression as Text77, but placed in the account footer, so it totals the rounded inflow
    ''' values over all rows of the current account, across every VAT rate and subgroup inside it.
    ''' </summary>
    Public Sub Text48__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(Math.Round(stoc.INTRARE*stoc.PRET1,2)))}"
        e.StoreToPrinted = True
    End Sub


End Class
