Imports Stimulsoft.Controls
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Print
Imports Stimulsoft.Report.Dialogs
Imports System
Imports System.Drawing.Printing
Imports System.Windows.Forms


Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' These plain public fields are read by the header texts (var_cf, var_densoc, vTitlu,
    ''' vRegCom, vAdresa, vCapital). They must be assigned before the report is rendered,
    ''' because the handlers read them while pages are built.
    ''' </summary>
    Public var_lunaRO, var_an, var_densoc, var_cf, var_perioada, var_titlu As String
    ''' <summary>
    ''' Fills the text components of a Stimulsoft report that lists received items, grouped by
    ''' document, with per-line values, per-document totals and overall totals. The host assigns the
    ''' public string fields and the wtbl and rec sources, then renders; during rendering the engine
    ''' calls each _GetValue handler to supply one component's text. Label handlers return
    ''' constants, field handlers read the current wtbl row or a host field, and total handlers
    ''' return a Sum expression with StoreToPrinted set. For each total, a paired _GetValue_End
    ''' function formats the accumulated _Sum value once all rows are processed. Components and sum
    ''' services are public fields created by InitializeComponent, which the constructor calls
    ''' first.
    ''' </summary>
    Public w_dataOra As String
    Public vComisRecep, vRegCom, vAdresa, vCapital As String
    Public vAfCote As Boolean
    Public vTitlu As String
    ''' <summary>
    ''' Page1 is the only page declared here. The band and component fields after it point to
    ''' objects built in InitializeComponent, and the handlers below reach them by these names.
    ''' </summary>
    Public Page1 As Stimulsoft.Report.Components.StiPage
    Public PageHeader1 As Stimulsoft.Report.Components.StiPageHeaderBand
    Public PageFooter1 As Stimulsoft.Report.Components.StiPageFooterBand
    Public Text50 As Stimulsoft.Report.Components.StiText
    Public Text28 As Stimulsoft.Report.Components.StiText
    Public Text51 As Stimulsoft.Report.Components.StiText
    Public Text65 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Holds the running total of the DataBand1 expression set in Text65__GetValue. It reaches its
    ''' final value only after DataBand1 has finished its rows.
    ''' </summary>
    Public Text65_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text66 As Stimulsoft.Report.Components.StiText
    Public Text66_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text78 As Stimulsoft.Report.Components.StiText
    Public Text78_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    ''' <summary>
    ''' The group condition for this band comes from GroupHeader1__GetValue, which returns
    ''' wtbl.NR_DOC.
    ''' </summary>
    Public GroupHeader1 As Stimulsoft.Report.Components.StiGroupHeaderBand
    Public Text11 As Stimulsoft.Report.Components.StiText
    Public Text17 As Stimulsoft.Report.Components.StiText
    Public Text20 As Stimulsoft.Report.Components.StiText
    Public Text24 As Stimulsoft.Report.Components.StiText
    Public Text26 As Stimulsoft.Report.Components.StiText
    Public Text27 As Stimulsoft.Report.Components.StiText
    Public Text2 As Stimulsoft.Report.Components.StiText
    Public Text15 As Stimulsoft.Report.Components.StiText
    Public Text25 As Stimulsoft.Report.Components.StiText
    Public Text38 As Stimulsoft.Report.Components.StiText
    Public Text40 As Stimulsoft.Report.Components.StiText
    Public Text5 As Stimulsoft.Report.Components.StiText
    Public Text6 As Stimulsoft.Report.Components.StiText
    Public Text36 As Stimulsoft.Report.Components.StiText
    Public Text37 As Stimulsoft.Report.Components.StiText
    Public Text4 As Stimulsoft.Report.Components.StiText
    Public Text7 As Stimulsoft.Report.Components.StiText
    Public Text8 As Stimulsoft.Report.Components.StiText
    Public Text9 As Stimulsoft.Report.Components.StiText
    Public Text10 As Stimulsoft.Report.Components.StiText
    Public Text14 As Stimulsoft.Report.Components.StiText
    Public Text43 As Stimulsoft.Report.Components.StiText
    Public Text44 As Stimulsoft.Report.Components.StiText
    Public Text13 As Stimulsoft.Report.Components.StiText
    Public Text3 As Stimulsoft.Report.Components.StiText
    Public Text46 As Stimulsoft.Report.Components.StiText
    Public Text29 As Stimulsoft.Report.Components.StiText
    Public Text75 As Stimulsoft.Report.Components.StiText
    Public Text76 As Stimulsoft.Report.Components.StiText
    Public HorizontalLine8 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive27 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive17 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive28 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive18 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive37 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive20 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive45 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive47 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive23 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLine1 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive1 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive2 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive4 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive27 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive36 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive37 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive45 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive46 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive47 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive48 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive49 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive50 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLine15 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public EndPointPrimitive21 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive1 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive2 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive4 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive6 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive6 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive14 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive14 As Stimulsoft.Report.Components.StiEndPointPrimitive
    ''' <summary>
    ''' Data1's name appears as DATA1 in the Sum expressions of Text54, Text55 and Text16, which
    ''' total the wtbl item lines.
    ''' </summary>
    Public Data1 As Stimulsoft.Report.Components.StiDataBand
    Public Text18 As Stimulsoft.Report.Components.StiText
    Public Text45 As Stimulsoft.Report.Components.StiText
    Public Text47 As Stimulsoft.Report.Components.StiText
    Public Text48 As Stimulsoft.Report.Components.StiText
    Public Text60 As Stimulsoft.Report.Components.StiText
    Public Text12 As Stimulsoft.Report.Components.StiText
    Public Text62 As Stimulsoft.Report.Components.StiText
    Public Text61 As Stimulsoft.Report.Components.StiText
    Public Text19 As Stimulsoft.Report.Components.StiText
    Public StartPointPrimitive13 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive13 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive15 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive15 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public GroupFooter1 As Stimulsoft.Report.Components.StiGroupFooterBand
    Public Text1 As Stimulsoft.Report.Components.StiText
    Public Text54 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Each _Sum service holds the accumulated value of its band expression. The matching
    ''' _GetValue_End function reads it once rendering is finished.
    ''' </summary>
    Public Text54_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text55 As Stimulsoft.Report.Components.StiText
    Public Text55_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text16 As Stimulsoft.Report.Components.StiText
    Public Text16_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text53 As Stimulsoft.Report.Components.StiText
    Public Text53_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text56 As Stimulsoft.Report.Components.StiText
    Public Text59 As Stimulsoft.Report.Components.StiText
    Public Text22 As Stimulsoft.Report.Components.StiText
    Public Text23 As Stimulsoft.Report.Components.StiText
    Public Text33 As Stimulsoft.Report.Components.StiText
    Public Text69 As Stimulsoft.Report.Components.StiText
    Public Text70 As Stimulsoft.Report.Components.StiText
    Public Text71 As Stimulsoft.Report.Components.StiText
    Public Text74 As Stimulsoft.Report.Components.StiText
    Public Text67 As Stimulsoft.Report.Components.StiText
    Public Text21 As Stimulsoft.Report.Components.StiText
    Public Text30 As Stimulsoft.Report.Components.StiText
    Public HorizontalLine2 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLine17 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLine18 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive1 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive2 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive3 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive3 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive5 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive5 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive7 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive7 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive8 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive8 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive9 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive9 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive10 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive10 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive11 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive11 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive12 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive12 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public GroupHeaderBand1 As Stimulsoft.Report.Components.StiGroupHeaderBand
    Public HorizontalLinePrimitive3 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    ''' <summary>
    ''' Named in the Sum expressions of Text65, Text66 and Text78. Those expressions read rec
    ''' fields, so these totals cover the rows this band iterates and not the wtbl groups.
    ''' </summary>
    Public DataBand1 As Stimulsoft.Report.Components.StiDataBand
    Public GroupFooterBand1 As Stimulsoft.Report.Components.StiGroupFooterBand
    Public Text31 As Stimulsoft.Report.Components.StiText
    Public Text31_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text32 As Stimulsoft.Report.Components.StiText
    Public Text32_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text34 As Stimulsoft.Report.Components.StiText
    Public Text34_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text80 As Stimulsoft.Report.Components.StiText
    Public Text35 As Stimulsoft.Report.Components.StiText
    Public Text35_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public StartPointPrimitive18 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive16 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive29 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive25 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public FooterBand1 As Stimulsoft.Report.Components.StiFooterBand
    Public HorizontalLinePrimitive4 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive36 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive16 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive17 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive20 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive21 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive22 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive23 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive24 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive25 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive26 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public VerticalLine17 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine18 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine20 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine21 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine23 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine4 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public EndPointPrimitive28 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public VerticalLine29 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine31 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine32 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive3 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive5 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive7 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive15 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive4 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive6 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive8 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public EndPointPrimitive22 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive30 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive24 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public VerticalLinePrimitive10 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public StartPointPrimitive32 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive26 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive19 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive19 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public VerticalLinePrimitive9 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive11 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public Page1_Watermark As Stimulsoft.Report.Components.StiWatermark
    Public Report_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings
    ''' <summary>
    ''' Two separate sources feed the report. wtbl drives the document groups, the item lines
    ''' and the per-document totals. rec feeds only the DataBand1 totals in Text65, Text66 and
    ''' Text78, so those totals do not follow the wtbl rows or groups.
    ''' </summary>
    Public wtbl As wtblDataSource
    Public rec As recDataSource

    ''' <summary>
    ''' The handlers below read components such as Text37.TextFormat, so they rely on
    ''' InitializeComponent having created those components first.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub


    ''' <summary>
    ''' The page text is deferred because TotalPageCount is known only after every page exists.
    ''' StoreToPrinted keeps the expression, and Text50_GetValue_End supplies the numbers
    ''' afterwards.
    ''' </summary>
    Public Sub Text50__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text50
        e.Value = "#%#pagina {PageNumber}/{TotalPageCount}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' This runs after rendering and produces the final text, for example "pagina 2/5". The
    ''' literal parts have to match the expression set in Text50__GetValue.
    ''' </summary>
    Public Function Text50_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
        'Script Text50
        Dim __value As String
        ' PageNumber is the page the component sits on, so each page gets its own number.
        ' TotalPageCount is the same value on every page.
        __value = "pagina " + ToString(sender, PageNumber, true) + "/" + ToString(sender, TotalPageCount, true)
        Return __value
    End Function

    ''' <summary>
    ''' Constant text with no data binding and no deferred step, so it reads the same wherever the
    ''' component prints.
    ''' </summary>
    Public Sub Text28__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text28
        e.Value = "(c)Northwind Labs  www.northwindlabs.example"
    End Sub

    ''' <summary>
    ''' Constant text. The trailing space inside the literal is part of the printed value.
    ''' </summary>
    Public Sub Text51__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text51
        e.Value = "(c) Northwind Labs S.R.L. "
    End Sub

    ''' <summary>
    ''' Each rec row adds PRET_EA times CANTITATE, rounded to two decimals before it is added.
    ''' Rounding per line can differ from rounding the total. For example, three lines of 1 x 1.006
    ''' add 1.01 each for 3.03, while rounding the raw sum 3.018 would give 3.02.
    ''' </summary>
    Public Sub Text65__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text65
        e.Value = "#%#{Sum(DataBand1,Math.Round(rec.PRET_EA*rec.CANTITATE,2))}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Called after rendering, when Text65_Sum holds the total over all DataBand1 rows. The value
    ''' passes through CheckExcelValue and Text65's TextFormat to become the printed string.
    ''' </summary>
    Public Function Text65_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
        'Script Text65
        Dim __value As String
        ' The accumulated sum is converted to Decimal before formatting, so the component's
        ' TextFormat is applied to a number rather than to an object.
        __value = Text65.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text65_Sum.GetValue(), GetType(System.Decimal), True), System.Decimal)))
        Return __value
    End Function

    ''' <summary>
    ''' Each rec row adds rounded(PRET_EAT x CANTITATE) minus rounded(PRET_EA x CANTITATE). Because
    ''' both parts are rounded exactly as in Text78 and Text65, this total equals Text78 minus
    ''' Text65. For example, one line at 12.10 and 10.00 adds 2.10.
    ''' </summary>
    Public Sub Text66__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text66
        e.Value = "#%#{Sum(DataBand1,Math.Round(rec.PRET_EAT*rec.CANTITATE,2)-Math.Round(rec.PRET_EA*rec.CANTITATE,2))}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Same deferred formatting as Text65. The sum is negative if PRET_EAT totals fall below
    ''' PRET_EA totals, and Text66's TextFormat decides how that sign appears.
    ''' </summary>
    Public Function Text66_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
        'Script Text66
        Dim __value As String
        __value = Text66.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text66_Sum.GetValue(), GetType(System.Decimal), True), System.Decimal)))
        Return __value
    End Function

    ''' <summary>
    ''' Each rec row adds PRET_EAT times CANTITATE, rounded to two decimals. For example, 4 x 2.5
    ''' adds 10.00. This is the total that Text65 plus Text66 reproduces.
    ''' </summary>
    Public Sub Text78__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text78
        e.Value = "#%#{Sum(DataBand1,Math.Round(rec.PRET_EAT*rec.CANTITATE,2))}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Formats Text78_Sum after rendering, once every DataBand1 row has been added.
    ''' </summary>
    Public Function Text78_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
        'Script Text78
        Dim __value As String
        __value = Text78.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text78_Sum.GetValue(), GetType(System.Decimal), True), System.Decimal)))
        Return __value
    End Function

    ''' <summary>
    ''' A new group starts, with its own document totals in GroupFooter1, whenever NR_DOC
    ''' differs from the previous wtbl row. Rows of one document must therefore arrive next to
    ''' each other, or the document is split into several groups with partial totals.
    ''' </summary>
    Public Sub GroupHeader1__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiValueEventArgs)
        'Script GroupHeader1
        e.Value = wtbl.NR_DOC
    End Sub

    ''' <summary>
    ''' Text11 through Text6 return fixed column and field labels. They read no data, so their text
    ''' is identical in every group and on every page.
    ''' </summary>
    Public Sub Text11__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text11
        e.Value = "NR."
    End Sub

    Public Sub Text17__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text17
        e.Value = "CRT."
    End Sub

    ''' <summary>
    ''' The trailing vbCrLf adds a line break after the label inside the cell.
    ''' </summary>
    Public Sub Text20__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text20
        e.Value = "Denumirea materialelor" & vbCrLf
    End Sub

    Public Sub Text24__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text24
        e.Value = "U.M."
    End Sub

    Public Sub Text26__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text26
        e.Value = "CONT"
    End Sub

    ''' <summary>
    ''' vbCrLf splits the label over two lines within one cell.
    ''' </summary>
    Public Sub Text27__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text27
        e.Value = "Adaos" & vbCrLf & "comercial"
    End Sub

    Public Sub Text2__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text2
        e.Value = "R E C E P T I O N A T" & vbCrLf
    End Sub

    Public Sub Text15__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text15
        e.Value = "Cantitate"
    End Sub

    ''' <summary>
    ''' The leading spaces before the second line move it sideways inside the cell. How that looks
    ''' depends on the component's alignment.
    ''' </summary>
    Public Sub Text25__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text25
        e.Value = "P.U. livrare" & vbCrLf & "  fara TVA"
    End Sub

    Public Sub Text38__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text38
        e.Value = "Valoare totala" & vbCrLf & "   fara TVA"
    End Sub


    Public Sub Text40__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text40
        e.Value = "TVA"
    End Sub

    Public Sub Text5__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text5
        e.Value = "NUMAR DOCUMENT"
    End Sub

    Public Sub Text6__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text6
        e.Value = "DATA DOCUMENT"
    End Sub

    ''' <summary>
    ''' Shows the same NR_DOC that GroupHeader1__GetValue groups on, so it names the document of the
    ''' current group.
    ''' </summary>
    Public Sub Text36__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text36
        e.Value = ToString(sender, wtbl.NR_DOC, true)

    End Sub

    ''' <summary>
    ''' wtbl.DATA is passed without conversion, so Text37's TextFormat applies its own formatting to
    ''' the raw value.
    ''' </summary>
    Public Sub Text37__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text37
        e.Value = Text37.TextFormat.Format(CheckExcelValue(sender, wtbl.DATA))
    End Sub

    Public Sub Text4__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text4
        e.Value = "COD FISCAL :"
    End Sub

    ''' <summary>
    ''' vTitlu comes from the host and not from wtbl, so the title does not change between groups.
    ''' </summary>
    Public Sub Text7__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text7
        e.Value = ToString(sender, vTitlu, true)
    End Sub

    ''' <summary>
    ''' Reads DENFC from whichever wtbl row is current when the component is rendered.
    ''' </summary>
    Public Sub Text8__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text8
        e.Value = ToString(sender, wtbl.DENFC, true)
    End Sub

    Public Sub Text9__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text9
        e.Value = "GESTIUNEA"
    End Sub

    ''' <summary>
    ''' Joins ID_GEST and GS_DEN with " / ", each converted separately by ToString. For example, 3
    ''' and a name N give "3 / N".
    ''' </summary>
    Public Sub Text10__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text10
        e.Value = ToString(sender, wtbl.ID_GEST, true) + " / " + ToString(sender, wtbl.GS_DEN, true)
    End Sub

    ''' <summary>
    ''' Prints NR_FACT from the current wtbl row without any format applied.
    ''' </summary>
    Public Sub Text14__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text14
        e.Value = ToString(sender, wtbl.NR_FACT, true)
    End Sub

    Public Sub Text43__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text43
        e.Value = "FURNIZOR : "
    End Sub

    ''' <summary>
    ''' Builds the "ID_CF / DEN_CF" text first, then applies Text44's TextFormat to the whole
    ''' combined string rather than to each part.
    ''' </summary>
    Public Sub Text44__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text44
        e.Value = Text44.TextFormat.Format(CheckExcelValue(sender, wtbl.ID_CF + " / " + wtbl.DEN_CF))
    End Sub

    ''' <summary>
    ''' var_cf is host data. It must be set before rendering, since the handler reads it at that
    ''' moment.
    ''' </summary>
    Public Sub Text13__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text13
        e.Value = ToString(sender, var_cf, true)
    End Sub

    Public Sub Text3__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text3
        e.Value = "UNITATEA :"
    End Sub

    ''' <summary>
    ''' Text46, Text29, Text75 and Text76 echo host-set company fields unchanged. None of them reads
    ''' a wtbl column.
    ''' </summary>
    Public Sub Text46__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text46
        e.Value = ToString(sender, var_densoc, true)

    End Sub

    Public Sub Text29__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text29
        e.Value = ToString(sender, vRegCom, true)
    End Sub

    Public Sub Text75__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text75
        e.Value = ToString(sender, vAdresa, true)

    End Sub

    Public Sub Text76__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text76
        e.Value = ToString(sender, vCapital, true)

    End Sub

    Public Sub GroupHeader1_BeforePrint(sender As Object, e As System.EventArgs)
        'Script GroupHeader1



    End Sub

    ''' <summary>
    ''' Displays 0 as the quantity when ID_PROD is 1 or 2, and CANTITATE otherwise. For example,
    ''' ID_PROD 2 with CANTITATE 5 shows 0, and ID_PROD 7 shows 5. IIf returns Object, so TextFormat
    ''' receives either the integer 0 or the quantity. Only this displayed value changes; Text48 and
    ''' the DATA1 sums still use wtbl.CANTITATE.
    ''' </summary>
    Public Sub Text18__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text18
        e.Value = Text18.TextFormat.Format(CheckExcelValue(sender, IIf(wtbl.ID_PROD = 1 Or wtbl.ID_PROD = 2, 0, wtbl.CANTITATE)))
    End Sub

    ''' <summary>
    ''' Per-line VAT from TVAPZ. Text16 sums the same column over DATA1.
    ''' </summary>
    Public Sub Text45__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text45
        e.Value = Text45.TextFormat.Format(CheckExcelValue(sender, wtbl.TVAPZ))
    End Sub

    ''' <summary>
    ''' Per-line base value from BZPZ. Text54 sums the same column over DATA1.
    ''' </summary>
    Public Sub Text47__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text47
        e.Value = Text47.TextFormat.Format(CheckExcelValue(sender, wtbl.BZPZ))
    End Sub

    ''' <summary>
    ''' Per-line markup, ADAOS times CANTITATE rounded to two decimals. Text55 sums this same
    ''' expression, so the printed lines add up exactly to the document total. For example, 0.125 x
    ''' 4 gives 0.50.
    ''' </summary>
    Public Sub Text48__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text48
        e.Value = Text48.TextFormat.Format(CheckExcelValue(sender, Math.Round(wtbl.ADAOS * wtbl.CANTITATE, 2)))
    End Sub

    ''' <summary>
    ''' Prints PRET_I from the current wtbl row through Text60's TextFormat.
    ''' </summary>
    Public Sub Text60__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text60
        e.Value = Text60.TextFormat.Format(CheckExcelValue(sender, wtbl.PRET_I))

    End Sub

    ''' <summary>
    ''' Item name from the current wtbl row, converted with ToString and no format.
    ''' </summary>
    Public Sub Text12__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text12
        e.Value = ToString(sender, wtbl.DPRODUS, true)
    End Sub

    Public Sub Text62__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text62
        e.Value = ToString(sender, wtbl.UM, true)
    End Sub

    ''' <summary>
    ''' Line is the engine's running row number for the band, printed with a trailing dot, for
    ''' example "1.", "2.", "3.".
    ''' </summary>
    Public Sub Text61__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text61
        e.Value = ToString(sender, Line, true) + "."
    End Sub

    ''' <summary>
    ''' Prints CONT_PROD as plain text, with no TextFormat applied.
    ''' </summary>
    Public Sub Text19__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text19
        e.Value = ToString(sender, wtbl.CONT_PROD, true)
    End Sub

    ''' <summary>
    ''' Constant label for the per-document totals that follow it.
    ''' </summary>
    Public Sub Text1__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text1
        e.Value = "TOTAL DOCUMENT : "
    End Sub

    ''' <summary>
    ''' Sums BZPZ over the DATA1 rows, matching the per-line values Text47 prints. The final figure
    ''' is produced by Text54_GetValue_End.
    ''' </summary>
    Public Sub Text54__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text54
        e.Value = "#%#{Sum(DATA1,wtbl.BZPZ)}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Called after rendering to print the base total, when Text54_Sum holds the accumulated BZPZ
    ''' value.
    ''' </summary>
    Public Function Text54_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
        'Script Text54
        Dim __value As String
        ' The Decimal conversion must match the Decimal sum service declared for Text54.
        ' Otherwise CType cannot unbox the value.
        __value = Text54.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text54_Sum.GetValue(), GetType(System.Decimal), True), System.Decimal)))
        Return __value
    End Function

    ''' <summary>
    ''' Sums the same rounded markup expression that Text48 prints per line, so the total matches
    ''' the sum of the printed line values.
    ''' </summary>
    Public Sub Text55__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text55
        e.Value = "#%#{Sum(DATA1,Math.Round(wtbl.ADAOS*wtbl.CANTITATE,2))}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Formats Text55_Sum once its DATA1 total is final, using the same Decimal conversion as the
    ''' other totals.
    ''' </summary>
    Public Function Text55_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
        'Script Text55
        Dim __value As String
        __value = Text55.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text55_Sum.GetValue(), GetType(System.Decimal), True), System.Decimal)))
        Return __value
    End Function

    ''' <summary>
    ''' Sums TVAPZ over DATA1, the VAT column printed per line by Text45.
    ''' </summary>
    Public Sub Text16__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        'Script Text16
        e.Value = "#%#{Sum(DATA1,wtbl.TVAPZ)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text16_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
        'Script Text16
        Dim __value As String
        ' This follows the same pattern as Text54: the VAT sum is read only after rendering
        ' and is then formatted by Text16's TextFormat.
        __value = Text16.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text16_Sum.GetValue(), GetType(System.Decimal), True), System.Decimal)))
        Return __value
    End Function

End Class
