' Defines a printable report: every text component gets its content from a GetValue handler below,
' either a fixed label, one of the public var_ strings, or a column of the current wtbl row. Rows
' are grouped on wtbl.DATA, so each group header and footer prints that value, and the footers and
' the report summary print per-column sums. Page counts and sums are not known while the text is
' first built. For those, the handler stores a "#%#" placeholder with StoreToPrinted, and the
' matching _GetValue_End function builds the final text later. Once rendering ends,
' Report_EndRender may drop the last rendered page.
Imports System.Windows.Forms
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Dictionary

Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Heading strings the caller must assign before rendering. Text46, Text19, Text59 and Text62
    ''' read var_densoc, var_perioada, var_DenCS and var_IdCS while they render. Any value assigned
    ''' after that point does not reach pages that are already built.
    ''' </summary>
    Public var_lunaRO, var_an, var_densoc, var_perioada, var_titlu, var_DenCS, var_IdCS As String
    Public Page1 As Stimulsoft.Report.Components.StiPage
    Public ReportTitle1 As Stimulsoft.Report.Components.StiReportTitleBand
    Public Text7 As Stimulsoft.Report.Components.StiText
    Public Text46 As Stimulsoft.Report.Components.StiText
    Public Text19 As Stimulsoft.Report.Components.StiText
    Public Text23 As Stimulsoft.Report.Components.StiText
    Public Text59 As Stimulsoft.Report.Components.StiText
    Public Text62 As Stimulsoft.Report.Components.StiText
    Public PageFooter1 As Stimulsoft.Report.Components.StiPageFooterBand
    Public Text50 As Stimulsoft.Report.Components.StiText
    Public Text51 As Stimulsoft.Report.Components.StiText
    Public PageHeader1 As Stimulsoft.Report.Components.StiPageHeaderBand
    Public Text11 As Stimulsoft.Report.Components.StiText
    Public Text20 As Stimulsoft.Report.Components.StiText
    Public Text26 As Stimulsoft.Report.Components.StiText
    Public Text15 As Stimulsoft.Report.Components.StiText
    Public Text2 As Stimulsoft.Report.Components.StiText
    Public Text5 As Stimulsoft.Report.Components.StiText
    Public Text9 As Stimulsoft.Report.Components.StiText
    Public Text28 As Stimulsoft.Report.Components.StiText
    Public Text8 As Stimulsoft.Report.Components.StiText
    Public Text34 As Stimulsoft.Report.Components.StiText
    Public Text35 As Stimulsoft.Report.Components.StiText
    Public Text33 As Stimulsoft.Report.Components.StiText
    Public StartPointPrimitive27 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive17 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive45 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive47 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive23 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive49 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive25 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLine15 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public EndPointPrimitive21 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive1 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive1 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive2 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive2 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive18 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive16 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLine8 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive2 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive4 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive4 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive6 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive6 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive13 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive13 As Stimulsoft.Report.Components.StiEndPointPrimitive
    ''' <summary>
    ''' Group header band. GroupHeader1__GetValue supplies its condition, so a new group opens each
    ''' time wtbl.DATA differs from the previous row.
    ''' </summary>
    Public GroupHeader1 As Stimulsoft.Report.Components.StiGroupHeaderBand
    Public Text4 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Data band: it renders once per wtbl row, and the Text18…Text36 handlers read that current
    ''' row's columns.
    ''' </summary>
    Public Data1 As Stimulsoft.Report.Components.StiDataBand
    Public Text18 As Stimulsoft.Report.Components.StiText
    Public Text12 As Stimulsoft.Report.Components.StiText
    Public Text61 As Stimulsoft.Report.Components.StiText
    Public Text38 As Stimulsoft.Report.Components.StiText
    Public Text40 As Stimulsoft.Report.Components.StiText
    Public Text41 As Stimulsoft.Report.Components.StiText
    Public Text44 As Stimulsoft.Report.Components.StiText
    Public Text45 As Stimulsoft.Report.Components.StiText
    Public Text60 As Stimulsoft.Report.Components.StiText
    Public Text36 As Stimulsoft.Report.Components.StiText
    Public HorizontalLine3 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public EndPointPrimitive27 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive28 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive36 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive37 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive45 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive46 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive47 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive48 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive49 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive50 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive3 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive3 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive5 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive5 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive9 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive9 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive10 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive28 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive19 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive29 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive20 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLinePrimitive1 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive7 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive7 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive14 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive14 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive10 As Stimulsoft.Report.Components.StiEndPointPrimitive
    ''' <summary>
    ''' Group footer band closing each DATA group. It holds the TOTAL label, the group's DATA value
    ''' and the six column sums.
    ''' </summary>
    Public GroupFooter1 As Stimulsoft.Report.Components.StiGroupFooterBand
    Public Text1 As Stimulsoft.Report.Components.StiText
    Public Text6 As Stimulsoft.Report.Components.StiText
    Public Text13 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Each _Sum service is a separate aggregate tied to one text component. For example,
    ''' Text13_Sum and Text24_Sum both total MIC_DEJUN but are kept apart, so each holds the total
    ''' for the range covered by its own band.
    ''' </summary>
    Public Text13_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text16 As Stimulsoft.Report.Components.StiText
    Public Text16_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text17 As Stimulsoft.Report.Components.StiText
    Public Text17_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text27 As Stimulsoft.Report.Components.StiText
    Public Text27_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text29 As Stimulsoft.Report.Components.StiText
    Public Text29_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text37 As Stimulsoft.Report.Components.StiText
    Public Text37_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public HorizontalLine2 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    ''' <summary>
    ''' Report summary band, printed once after all data. Its Text24…Text39 sums cover every row,
    ''' not a single DATA group.
    ''' </summary>
    Public ReportSummary1 As Stimulsoft.Report.Components.StiReportSummaryBand
    Public Text3 As Stimulsoft.Report.Components.StiText
    Public Text24 As Stimulsoft.Report.Components.StiText
    Public Text24_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text49 As Stimulsoft.Report.Components.StiText
    Public Text49_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text52 As Stimulsoft.Report.Components.StiText
    Public Text52_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text55 As Stimulsoft.Report.Components.StiText
    Public Text55_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text56 As Stimulsoft.Report.Components.StiText
    Public Text56_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text39 As Stimulsoft.Report.Components.StiText
    Public Text39_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public HorizontalLine1 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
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
    Public VerticalLine16 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine17 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine21 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine23 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine25 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive6 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive7 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive9 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive10 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive3 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive17 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive18 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive4 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive8 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive13 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive14 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public Page1_Watermark As Stimulsoft.Report.Components.StiWatermark
    Public Report_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings
    ''' <summary>
    ''' Data source whose current row supplies DATA, NR_REZERVA, DENUMIRE, ID_GEST and the meal
    ''' quantity columns. All handlers that read wtbl see the row the engine is positioned on at
    ''' that moment.
    ''' </summary>
    Public wtbl As wtblDataSource

    ''' <summary>
    ''' The handlers below dereference component and aggregate fields such as Text23, Text13 and
    ''' Text13_Sum. Those fields must be assigned, here through InitializeComponent, before any
    ''' rendering starts.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Fixed report title. Each label handler below returns a constant and reads no data.
    ''' </summary>
    Public Sub Text7__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "CENTRALIZATOR  CANTINA"

    End Sub

    Public Sub Text46__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' ToString with True turns the caller-set string into display text. A var_ field left
        ' unassigned still reaches the component through this conversion.
        e.Value = ToString(sender, var_densoc, True)

    End Sub

    Public Sub Text19__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_perioada, True)

    End Sub

    Public Sub Text23__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Prints the report's Time value through Text23's own TextFormat, so the shown date or
        ' time pattern is set on the component rather than here.
        e.Value = Text23.TextFormat.Format(CheckExcelValue(sender, Time))

    End Sub

    Public Sub Text59__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_DenCS, True)

    End Sub

    Public Sub Text62__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_IdCS, True)

    End Sub

    Public Sub Text50__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Page numbers are unknown until every page exists. The "#%#" prefix together with
        ' StoreToPrinted keeps this as a placeholder on the printed component, and
        ' Text50_GetValue_End produces the real text.
        e.Value = "#%#pagina {PageNumber} din {TotalPageCount}"
        e.StoreToPrinted = True

    End Sub

    ''' <summary>
    ''' Builds the footer text from PageNumber and TotalPageCount once both are known. For example,
    ''' on page 3 of a 7-page document it returns "pagina 3 din 7".
    ''' </summary>
    Public Function Text50_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As String = "pagina " + ToString(sender, PageNumber, True) + " din " + ToString(sender, TotalPageCount, True)
        Return result
    End Function

    Public Sub Text51__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Constant footer text, identical on every page.
        e.Value = "(c) NorsaLix   www.veltavia.ro"

    End Sub

    Public Sub Text11__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "NR.CRT"

    End Sub

    Public Sub Text20__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "GESTIUNE" + vbNewLine + ""

    End Sub

    Public Sub Text26__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "MIC DEJUN"

    End Sub

    Public Sub Text15__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' vbNewLine splits this header into two lines inside one cell. The other two-line headers
        ' follow the same pattern.
        e.Value = "NUMAR" + vbNewLine + "REZERVA"

    End Sub

    Public Sub Text2__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "PRANZ"

    End Sub

    Public Sub Text5__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "CINA"

    End Sub

    Public Sub Text9__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "PaineP"

    End Sub

    Public Sub Text28__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Text28, Text8 and Text34 share the same constant sub-heading. Changing one does not
        ' change the others.
        e.Value = "Normal"

    End Sub

    Public Sub Text8__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Normal"

    End Sub

    Public Sub Text34__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Normal"

    End Sub

    Public Sub Text35__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "PaineP"

    End Sub

    Public Sub Text33__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "SUPA"

    End Sub

    ''' <summary>
    ''' Group condition for GroupHeader1, using StiValueEventArgs rather than StiGetValueEventArgs.
    ''' Only adjacent rows with equal DATA form one group, so data with repeated DATA values spread
    ''' apart produces several groups for the same value.
    ''' </summary>
    Public Sub GroupHeader1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        e.Value = wtbl.DATA

    End Sub

    Public Sub Text4__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Shows the current group's DATA in the header, formatted by Text4.TextFormat. Text6
        ' repeats the same value in the footer.
        e.Value = Text4.TextFormat.Format(CheckExcelValue(sender, wtbl.DATA))

    End Sub

    Public Sub Text18__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Numeric and date columns go through CheckExcelValue and then the component's TextFormat.
        ' Display formatting is therefore set per component, not in these handlers.
        e.Value = Text18.TextFormat.Format(CheckExcelValue(sender, wtbl.NR_REZERVA))

    End Sub

    Public Sub Text12__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' DENUMIRE is shown as plain text through ToString, with no TextFormat applied.
        e.Value = ToString(sender, wtbl.DENUMIRE, True)

    End Sub

    Public Sub Text61__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Line is the engine's running row number in the data band, so the third printed row shows
        ' "3.". The appended period is part of the value, not the format.
        e.Value = ToString(sender, Line, True) + "."

    End Sub

    Public Sub Text38__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Text38, Text40, Text41, Text44, Text45 and Text36 show one meal column each for the
        ' current row. Each matches the column that the same-position sums in GroupFooter1 and
        ' ReportSummary1 total.
        e.Value = Text38.TextFormat.Format(CheckExcelValue(sender, wtbl.MIC_DEJUN))

    End Sub

    Public Sub Text40__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text40.TextFormat.Format(CheckExcelValue(sender, wtbl.PRANZ))

    End Sub

    Public Sub Text41__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text41.TextFormat.Format(CheckExcelValue(sender, wtbl.PRANZ_SUPA))

    End Sub

    Public Sub Text44__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text44.TextFormat.Format(CheckExcelValue(sender, wtbl.CINA))

    End Sub

    Public Sub Text45__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text45.TextFormat.Format(CheckExcelValue(sender, wtbl.CINA_SUPA))

    End Sub

    Public Sub Text60__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' ID_GEST is shown as plain text, so any numeric formatting on Text60 is not used for it.
        e.Value = ToString(sender, wtbl.ID_GEST, True)

    End Sub

    Public Sub Text36__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text36.TextFormat.Format(CheckExcelValue(sender, wtbl.SUPA))

    End Sub

    Public Sub Text1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL  : "

    End Sub

    Public Sub Text6__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Prints the group's DATA in the footer next to the TOTAL label. This is the DATA value of
        ' the group being closed.
        e.Value = Text6.TextFormat.Format(CheckExcelValue(sender, wtbl.DATA))

    End Sub

    Public Sub Text13__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The group total is only known after the group's last row. So the text stays as a
        ' placeholder flagged for the printed page, and Text13_GetValue_End fills it from
        ' Text13_Sum.
        e.Value = "#%#{Sum(wtbl.MIC_DEJUN)}"
        ' StoreToPrinted keeps the placeholder on the rendered component. Without it, the late
        ' pass that calls the _GetValue_End function would have nothing to replace.
        e.StoreToPrinted = True

    End Sub

    ''' <summary>
    ''' Late pass for the group's MIC_DEJUN total. The other _GetValue_End sum functions follow the
    ''' same steps with their own component and aggregate.
    ''' </summary>
    Public Function Text13_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        ' The aggregate's value is converted to Decimal with ChangeType and CDec, then passed
        ' through CheckExcelValue and formatted by Text13.TextFormat. For example, MIC_DEJUN
        ' values 2, 3 and 5 in one group give 10, which is formatted as Text13's pattern dictates.
        Dim result As String = Text13.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text13_Sum.GetValue, GetType(Decimal), True))))
        Return result
    End Function

    Public Sub Text16__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Same placeholder pattern as Text13. The sum is filled in by Text16_GetValue_End from
        ' Text16_Sum.
        e.Value = "#%#{Sum(wtbl.PRANZ)}"
        e.StoreToPrinted = True

    End Sub

    Public Function Text16_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As String = Text16.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text16_Sum.GetValue, GetType(Decimal), True))))
        Return result
    End Function

    Public Sub Text17__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(wtbl.PRANZ_SUPA)}"
        e.StoreToPrinted = True

    End Sub

    Public Function Text17_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As String = Text17.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text17_Sum.GetValue, GetType(Decimal), True))))
        Return result
    End Function

    Public Sub Text27__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(wtbl.CINA)}"
        e.StoreToPrinted = True

    End Sub

    Public Function Text27_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As String = Text27.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text27_Sum.GetValue, GetType(Decimal), True))))
        Return result
    End Function

    Public Sub Text29__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(wtbl.CINA_SUPA)}"
        e.StoreToPrinted = True

    End Sub

    Public Function Text29_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As String = Text29.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text29_Sum.GetValue, GetType(Decimal), True))))
        Return result
    End Function

    Public Sub Text37__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(wtbl.SUPA)}"
        e.StoreToPrinted = True

    End Sub

    Public Function Text37_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As String = Text37.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text37_Sum.GetValue, GetType(Decimal), True))))
        Return result
    End Function

    Public Sub Text3__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL GENERAL  : "

    End Sub

    Public Sub Text24__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Grand total for MIC_DEJUN. The placeholder is the same as Text13's, but it is resolved
        ' from Text24_Sum, which spans the whole report.
        e.Value = "#%#{Sum(wtbl.MIC_DEJUN)}"
        e.StoreToPrinted = True

    End Sub

    ''' <summary>
    ''' For rows 2 and 3 in one group and 5 in another, Text13 prints 5 and then 5 again, once per
    ''' group, while this function prints 10.
    ''' </summary>
    Public Function Text24_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As String = Text24.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text24_Sum.GetValue, GetType(Decimal), True))))
        Return result
    End Function

    Public Sub Text49__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(wtbl.PRANZ)}"
        e.StoreToPrinted = True

    End Sub

    Public Function Text49_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As String = Text49.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text49_Sum.GetValue, GetType(Decimal), True))))
        Return result
    End Function

    Public Sub Text52__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(wtbl.PRANZ_SUPA)}"
        e.StoreToPrinted = True

    End Sub

    Public Function Text52_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As String = Text52.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text52_Sum.GetValue, GetType(Decimal), True))))
        Return result
    End Function

    Public Sub Text55__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(wtbl.CINA)}"
        e.StoreToPrinted = True

    End Sub

    Public Function Text55_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As String = Text55.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text55_Sum.GetValue, GetType(Decimal), True))))
        Return result
    End Function

    Public Sub Text56__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(wtbl.CINA_SUPA)}"
        e.StoreToPrinted = True

    End Sub

    Public Function Text56_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As String = Text56.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text56_Sum.GetValue, GetType(Decimal), True))))
        Return result
    End Function

    Public Sub Text39__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(wtbl.SUPA)}"
        e.StoreToPrinted = True

    End Sub

    Public Function Text39_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As String = Text39.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text39_Sum.GetValue, GetType(Decimal), True))))
        Return result
    End Function

    ''' <summary>
    ''' Runs once rendering is complete, when RenderedPages holds the finished document. Only the
    ''' last rendered page is examined.
    ''' </summary>
    Public Sub Report_EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim lastPage As Stimulsoft.Report.Components.StiPage
        lastPage = RenderedPages(RenderedPages.Count - 1)
        ' The test is for exactly four top-level components on the last page. A last page with any
        ' other count is kept, and earlier pages are never removed.
        If lastPage.GetComponents.Count = 4 Then
            'sterge ultima pagina
            RenderedPages.RemoveAt(RenderedPages.Count - 1)
        End If
    End Sub

End Class
