' Defines a Stimulsoft report whose event handlers supply the text of each component: page-header
' labels and parameter values, one detail row per wtbl record grouped by its DATA value, a group
' subtotal, a grand total of the rounded row values, and a page counter. DATA1__Rendering handles
' each detail row and feeds its rounded value into two sum accumulators. The group-header and
' data-band BeginRender handlers reset those accumulators, and the matching EndRender handlers
' attach delegates that format the finished sums. The totals and the page counter go onto the
' printed page as placeholder expressions and are replaced once their values are known.
Imports Microsoft.VisualBasic
Imports System
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports Stimulsoft.Base
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Base.Localization
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Print
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components

Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Public string parameters read by the header handlers when they run, so they must be assigned
    ''' before the report renders.
    ''' </summary>
    Public var_lunaRO As String
    Public var_an As String
    Public var_densoc As String
    Public var_cf As String
    Public var_perioada As String
    Public var_titlu As String
    Public w_dataOra As String
    Public var_Denlucrare As String
    Public val_lblDenLuc As String
    Public var_CNP As String
    Public var_per As String
    Public varGestiune As String
    ''' <summary>
    ''' Component fields used directly by the handlers below (for example Text9.TextFormat or
    ''' Text15.SetText), so they must not be Nothing by the time rendering starts.
    ''' </summary>
    Public Page1 As StiPage
    Public PageHeader1 As StiPageHeaderBand
    Public Text46 As StiText
    Public Text14 As StiText
    Public Text19 As StiText
    Public Text4 As StiText
    Public Text9 As StiText
    Public Text40 As StiText
    Public Text10 As StiText
    Public Text11 As StiText
    Public Text17 As StiText
    Public Text20 As StiText
    Public Text24 As StiText
    Public Text25 As StiText
    Public Text27 As StiText
    Public Text29 As StiText
    Public Text30 As StiText
    Public Text28 As StiText
    Public Text8 As StiText
    Public HorizontalLine15 As StiHorizontalLinePrimitive
    Public HorizontalLine9 As StiHorizontalLinePrimitive
    Public HorizontalLine14 As StiHorizontalLinePrimitive
    Public StartPointPrimitive1 As StiStartPointPrimitive
    Public EndPointPrimitive1 As StiEndPointPrimitive
    Public StartPointPrimitive2 As StiStartPointPrimitive
    Public EndPointPrimitive2 As StiEndPointPrimitive
    Public StartPointPrimitive3 As StiStartPointPrimitive
    Public EndPointPrimitive3 As StiEndPointPrimitive
    Public StartPointPrimitive4 As StiStartPointPrimitive
    Public EndPointPrimitive4 As StiEndPointPrimitive
    Public StartPointPrimitive5 As StiStartPointPrimitive
    Public EndPointPrimitive5 As StiEndPointPrimitive
    Public StartPointPrimitive6 As StiStartPointPrimitive
    Public EndPointPrimitive6 As StiEndPointPrimitive
    Public StartPointPrimitive7 As StiStartPointPrimitive
    Public EndPointPrimitive7 As StiEndPointPrimitive
    Public StartPointPrimitive8 As StiStartPointPrimitive
    Public EndPointPrimitive8 As StiEndPointPrimitive
    Public PageFooter1 As StiPageFooterBand
    Public Text50 As StiText
    Public Text51 As StiText
    Public GroupHeader1 As StiGroupHeaderBand
    Public Text5 As StiText
    Public EndPointPrimitive10 As StiEndPointPrimitive
    Public EndPointPrimitive12 As StiEndPointPrimitive
    Public StartPointPrimitive12 As StiStartPointPrimitive
    Public StartPointPrimitive10 As StiStartPointPrimitive
    Public Data1 As StiDataBand
    Public Panel2 As StiPanel
    Public Text1 As StiText
    Public Text31 As StiText
    Public Text18 As StiText
    Public Text33 As StiText
    Public Text34 As StiText
    Public Panel1 As StiPanel
    Public Text35 As StiText
    Public Text12 As StiText
    Public Text26 As StiText
    Public GroupFooter1 As StiGroupFooterBand
    Public Text6 As StiText
    Public Text7 As StiText
    Public Text15 As StiText
    ''' <summary>
    ''' Accumulator for the per-group subtotal shown by Text15; GroupHeader1__BeginRender resets it
    ''' and DATA1__Rendering adds to it.
    ''' </summary>
    Public Text15_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public EndPointPrimitive9 As StiEndPointPrimitive
    Public HorizontalLine2 As StiHorizontalLinePrimitive
    Public EndPointPrimitive11 As StiEndPointPrimitive
    Public StartPointPrimitive9 As StiStartPointPrimitive
    Public HorizontalLine3 As StiHorizontalLinePrimitive
    Public StartPointPrimitive11 As StiStartPointPrimitive
    Public ReportSummary1 As StiReportSummaryBand
    Public Text2 As StiText
    Public Text13 As StiText
    ''' <summary>
    ''' Accumulator for the grand total shown by Text13; only DATA1__BeginRender resets it, so it
    ''' spans every group of the data band.
    ''' </summary>
    Public Text13_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public StartPointPrimitive36 As StiStartPointPrimitive
    Public StartPointPrimitive16 As StiStartPointPrimitive
    Public StartPointPrimitive17 As StiStartPointPrimitive
    Public StartPointPrimitive20 As StiStartPointPrimitive
    Public StartPointPrimitive21 As StiStartPointPrimitive
    Public StartPointPrimitive22 As StiStartPointPrimitive
    Public StartPointPrimitive23 As StiStartPointPrimitive
    Public StartPointPrimitive24 As StiStartPointPrimitive
    Public StartPointPrimitive25 As StiStartPointPrimitive
    Public StartPointPrimitive26 As StiStartPointPrimitive
    Public EndPointPrimitive28 As StiEndPointPrimitive
    Public VerticalLine16 As StiVerticalLinePrimitive
    Public VerticalLine17 As StiVerticalLinePrimitive
    Public VerticalLine18 As StiVerticalLinePrimitive
    Public VerticalLine20 As StiVerticalLinePrimitive
    Public VerticalLine21 As StiVerticalLinePrimitive
    Public VerticalLine23 As StiVerticalLinePrimitive
    Public VerticalLine25 As StiVerticalLinePrimitive
    Public VerticalLine26 As StiVerticalLinePrimitive
    Public VerticalLine1 As StiVerticalLinePrimitive
    Public VerticalLine2 As StiVerticalLinePrimitive
    Public VerticalLine4 As StiVerticalLinePrimitive
    Public VerticalLine3 As StiVerticalLinePrimitive
    Public Page1_Watermark As StiWatermark
    Public Report_PrinterSettings As StiPrinterSettings
    ''' <summary>
    ''' Current record of the data source; the detail, group and total handlers read its fields for
    ''' whichever row is being rendered.
    ''' </summary>
    Public wtbl As wtblDataSource

    ''' <summary>
    ''' Construction does nothing but call InitializeComponent; the handlers rely on the component
    ''' fields above being assigned by the time rendering begins.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Plain text handlers pass the value through ToString with the component as sender; unlike the
    ''' formatted fields further down, they apply no TextFormat.
    ''' </summary>
    Public Sub Text46__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = ToString(sender, var_densoc, True)

    End Sub

    Public Sub Text14__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = "GESTIUNE :"

    End Sub

    Public Sub Text19__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = ToString(sender, varGestiune, True)

    End Sub

    Public Sub Text4__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        ' Appends a colon to the label value, so a value X renders as "X:".
        e.Value = ToString(sender, val_lblDenLuc, True) & ":"

    End Sub

    Public Sub Text9__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        ' Formatted fields go through CheckExcelValue and then the component's own TextFormat, so
        ' the display format comes from the component's settings rather than from this code.
        e.Value = Text9.TextFormat.Format(CheckExcelValue(sender, var_Denlucrare))

    End Sub

    Public Sub Text40__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = Text40.TextFormat.Format(CheckExcelValue(sender, var_CNP))

    End Sub

    Public Sub Text10__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = "LISTA CONSUMURI  perioada"
    End Sub

    Public Sub Text11__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = "NR."

    End Sub

    Public Sub Text17__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = "CRT."

    End Sub

    Public Sub Text20__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = "DENUMIREA MATERIALELOR"

    End Sub

    Public Sub Text24__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        ' The two vbCrLf pairs put each word on its own line with a blank line between them,
        ' giving a stacked column heading; Text29 does the same.
        e.Value = "CANTITATE" & vbCrLf & vbCrLf & "NECESARA"

    End Sub

    Public Sub Text25__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = "COD MATERIAL"

    End Sub

    Public Sub Text27__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = "U.M."

    End Sub

    Public Sub Text29__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = "PRET" & vbCrLf & vbCrLf & "UNITAR"

    End Sub

    Public Sub Text30__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = "VALOARE"

    End Sub

    Public Sub Text28__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = "CONT"

    End Sub

    Public Sub Text8__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = ToString(sender, var_per, True)

    End Sub


    Public Sub Text50__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        ' The page number and total page count are not known while pages are still being rendered.
        ' The printed component therefore gets this placeholder expression, which StoreToPrinted
        ' keeps on the printed copy, and ReportWordsToEnd__EndRender later swaps in
        ' Text50_GetValue_End.
        e.Value = "#%#" & "pagina {PageNumber} din {TotalPageCount}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Builds the final counter text; for page 2 of 5 it returns "pagina 2 din 5".
    ''' </summary>
    Public Function Text50_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
        Return "pagina " & ToString(sender, PageNumber, True) & " din " & ToString(sender, TotalPageCount, True)
    End Function

    Public Sub Text51__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = "(c) Northwind Systems  www.northwind.example"

    End Sub

    ''' <summary>
    ''' Group condition: rows are grouped by wtbl.DATA, and a new group with its own header,
    ''' subtotal and footer starts whenever this value changes from one row to the next. Rows that
    ''' are not ordered by DATA would therefore split one date into several groups.
    ''' </summary>
    Public Sub GroupHeader1__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)

        e.Value = wtbl.DATA

    End Sub


    Public Sub Text5__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        ' Shows the group's DATA value in the header; Text6 repeats it in the footer beside the
        ' subtotal.
        e.Value = Text5.TextFormat.Format(CheckExcelValue(sender, wtbl.DATA))

    End Sub


    Public Sub Text1__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        ' Row number built from the LineThrough counter plus a dot, so 3 becomes "3.".
        e.Value = ToString(sender, LineThrough, True) & "."

    End Sub

    Public Sub Text31__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = ToString(sender, wtbl.ID_PROD, True)

    End Sub

    Public Sub Text18__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = Text18.TextFormat.Format(CheckExcelValue(sender, wtbl.CANTITATE))

    End Sub


    Public Sub Text33__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = ToString(sender, wtbl.UM, True)

    End Sub

    Public Sub Text34__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = Text34.TextFormat.Format(CheckExcelValue(sender, wtbl.PRET_I))

    End Sub

    Public Sub Text35__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        ' The row value is price times quantity rounded to 2 decimals, the same amount
        ' DATA1__Rendering adds to both sums, so the printed rows add up exactly to the printed
        ' totals. For example, two rows of 0.667 × 3.5 = 2.3345 print 2.33 each and total 4.66,
        ' whereas rounding the raw sum 4.669 would give 4.67.
        e.Value = Text35.TextFormat.Format(CheckExcelValue(sender, Math.Round(wtbl.PRET_I * wtbl.CANTITATE, 2)))

    End Sub


    Public Sub Text12__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        ' Joins the trimmed DENUMIRE and EXPLICATII values with one space; when EXPLICATII is
        ' blank the result keeps a trailing space.
        e.Value = ToString(sender, wtbl.DENUMIRE.ToString().Trim() & " " & wtbl.EXPLICATII.ToString().Trim(), True)

    End Sub

    Public Sub Text26__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = Text26.TextFormat.Format(CheckExcelValue(sender, wtbl.CONT_2))

    End Sub

    Public Sub Text6__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = Text6.TextFormat.Format(CheckExcelValue(sender, wtbl.DATA))

    End Sub

    Public Sub Text7__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = "Total "

    End Sub

    Public Sub Text15__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        ' The subtotal is only a placeholder here, because the group's rows have not all been
        ' rendered yet. GroupHeader1__EndRender replaces it with Text15_GetValue_End, which reads
        ' Text15_Sum instead of evaluating this expression.
        e.Value = "#%#" & "{Sum(DATA1," & "MATH.ROUND(wtbl.PRET_I*wtbl.CANTITATE,2)" & ")}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text15_GetValue_End(sender As StiComponent) As String
        ' Converts the accumulated sum to Decimal with ChangeType and CDec before formatting it
        ' with Text15's TextFormat, since GetValue returns Object.
        Return Text15.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text15_Sum.GetValue(), GetType(Decimal), True))))

    End Function

    Public Sub Text2__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = "TOTAL GENERAL"

    End Sub

    Public Sub Text13__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        ' Same expression as Text15, but the result differs because Text13_Sum is reset once per
        ' data band rather than once per group.
        e.Value = "#%#" & "{Sum(DATA1," & "MATH.ROUND(wtbl.PRET_I*wtbl.CANTITATE,2)" & ")}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text13_GetValue_End(sender As StiComponent) As String
        Return Text13.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text13_Sum.GetValue(), GetType(Decimal), True))))

    End Function

    Public Sub GroupHeader1__BeginRender(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Each group starts its subtotal from zero and clears the text left by the previous group,
        ' so a subtotal counts only its own rows.
        Text15_Sum.Init()
        Text15.TextValue = ""
    End Sub

    Public Sub GroupHeader1__EndRender(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Points Text15 at Text15_GetValue_End, so its printed value comes from the finished
        ' Text15_Sum rather than the empty text set in BeginRender.
        Text15.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text15_GetValue_End))
    End Sub

    Public Sub DATA1__BeginRender(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The grand total starts from zero when the data band begins, so it covers every group of
        ' that band.
        Text13_Sum.Init()
        Text13.TextValue = ""
    End Sub

    Public Sub DATA1__EndRender(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Points Text13 at Text13_GetValue_End, so its printed value is the finished grand total.
        Text13.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text13_GetValue_End))
    End Sub

    Public Sub DATA1__Rendering(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Runs once per detail row and adds the same rounded amount to both accumulators; price
        ' 12.5 and quantity 4 add 50.00 to the current subtotal and to the grand total.
        Text15_Sum.CalcItem(Math.Round(wtbl.PRET_I * wtbl.CANTITATE, 2))
        Text13_Sum.CalcItem(Math.Round(wtbl.PRET_I * wtbl.CANTITATE, 2))

    End Sub

    Public Sub ReportWordsToEnd__EndRender(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' When this end-render event fires, Text50 is pointed at Text50_GetValue_End. The stored
        ' placeholder is then filled with the final page number and total page count.
        Text50.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text50_GetValue_End))
    End Sub

End Class
