' Defines a Stimulsoft report that prints a numbered list of items from the wtbl data source. The
' list shows inventory number, name, management unit, a date, quantity and value, with a grand
' total of the values at the end. The title band shows three public string variables that the
' caller fills in before rendering. Column captions and a row of column numbers sit in the page
' header, and the page footer shows a page counter. The total and the page counter are both
' deferred: each handler first stores a "#%#" placeholder, and an EndRender handler later attaches
' a callback that supplies the final text once the values are known. After the whole report is
' rendered, a trailing page with exactly four components is dropped.
Imports System.Drawing.Printing
Imports Stimulsoft.Base
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Partial Public Class Lista_iesire_folosinta
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Plain public fields the caller sets before rendering; they are read only by the Text46,
    ''' Text1 and Text7 title handlers, so changing them after the title is rendered has no effect
    ''' on pages already produced.
    ''' </summary>
    Public var_densoc As String
    Public var_perioada As String
    Public var_titlu As String
    Public Page1 As Stimulsoft.Report.Components.StiPage
    Public ReportTitle1 As Stimulsoft.Report.Components.StiReportTitleBand
    Public Text46 As Stimulsoft.Report.Components.StiText
    Public Text7 As Stimulsoft.Report.Components.StiText
    Public Text1 As Stimulsoft.Report.Components.StiText
    Public PageFooter1 As Stimulsoft.Report.Components.StiPageFooterBand
    Public Text50 As Stimulsoft.Report.Components.StiText
    Public Text51 As Stimulsoft.Report.Components.StiText
    Public PageHeader1 As Stimulsoft.Report.Components.StiPageHeaderBand
    Public Text11 As Stimulsoft.Report.Components.StiText
    Public Text15 As Stimulsoft.Report.Components.StiText
    Public Text2 As Stimulsoft.Report.Components.StiText
    Public Text5 As Stimulsoft.Report.Components.StiText
    Public Text8 As Stimulsoft.Report.Components.StiText
    Public Text34 As Stimulsoft.Report.Components.StiText
    Public Text35 As Stimulsoft.Report.Components.StiText
    Public Text10 As Stimulsoft.Report.Components.StiText
    Public Text4 As Stimulsoft.Report.Components.StiText
    Public Text6 As Stimulsoft.Report.Components.StiText
    Public Text13 As Stimulsoft.Report.Components.StiText
    Public Text14 As Stimulsoft.Report.Components.StiText
    Public StartPointPrimitive27 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive17 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive47 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive23 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLine15 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive2 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive2 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive18 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive16 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLine8 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive2 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive6 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive6 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive3 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive3 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive7 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive7 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public Data1 As Stimulsoft.Report.Components.StiDataBand
    Public Text44 As Stimulsoft.Report.Components.StiText
    Public Text21 As Stimulsoft.Report.Components.StiText
    Public Text12 As Stimulsoft.Report.Components.StiText
    Public Text3 As Stimulsoft.Report.Components.StiText
    Public Text9 As Stimulsoft.Report.Components.StiText
    Public Text16 As Stimulsoft.Report.Components.StiText
    Public Text17 As Stimulsoft.Report.Components.StiText
    Public EndPointPrimitive27 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive36 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive37 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive45 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive46 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive47 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive48 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive49 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive50 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive5 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive5 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive9 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive9 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive28 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive19 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLinePrimitive1 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive32 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive26 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive1 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive1 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive4 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive4 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive8 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive8 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public ReportSummaryBand1 As Stimulsoft.Report.Components.StiReportSummaryBand
    Public Text112 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Decimal sum accumulator behind the Text112 total: Data1__BeginRender resets it,
    ''' Data1__Rendering adds one item per data row, and Text112_GetValue_End reads the result after
    ''' the band finishes.
    ''' </summary>
    Public Text112_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text18 As Stimulsoft.Report.Components.StiText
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
    Public VerticalLine23 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive7 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive9 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive17 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive21 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive4 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public EndPointPrimitive28 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public VerticalLinePrimitive2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive3 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive5 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive6 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive8 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public Page1_Watermark As Stimulsoft.Report.Components.StiWatermark
    Public Lista_iesire_folosinta_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings
    ''' <summary>
    ''' Data source whose current-row fields (NR_INV, DENUMIRE, GEST, DATA_SCFUNC, CANTITATE,
    ''' VAL_INV) are read by the data-band handlers while Data1 walks its rows.
    ''' </summary>
    Public wtbl As wtblDataSource

    Public Sub New()
        InitializeComponent()
    End Sub

    Sub Text46__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Converts the variable to text through the report's ToString, so the title shows whatever
        ' the caller assigned to var_densoc when rendering began.
        e.Value = ToString(sender, var_densoc, True)
    End Sub
    Sub Text7__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_titlu, True)
    End Sub
    Sub Text1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_perioada, True)
    End Sub
    Sub Text50__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The "#%#" prefix with StoreToPrinted marks this text as a placeholder to be filled in
        ' later, because TotalPageCount is not known until every page has been rendered.
        e.Value = "#%#pagina {PageNumber}/{TotalPageCount}"
        e.StoreToPrinted = True
    End Sub
    Function Text50_GetValue_End(ByVal sender As StiComponent) As String
        ' Called through the delegate attached in Lista_iesire_folosintaWordsToEnd__EndRender once
        ' page numbers are final, so page 3 of 7 reads "pagina 3/7".
        Text50_GetValue_End = "pagina " & ToString(sender, PageNumber, True) & "/" & ToString(sender, TotalPageCount, True)
    End Function
    Sub Text51__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "(c) Northwind Labs   www.northwind.example"
    End Sub
    Sub Text11__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The CR+LF pair splits the caption over two lines inside one text component.
        e.Value = "  NR." & Chr(13) + Chr(10) & "INVENTAR"
    End Sub
    Sub Text15__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "DENUMIRE"
    End Sub
    Sub Text2__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "GESTIUNEA"
    End Sub
    Sub Text5__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "DATA IESIRII"
    End Sub
    Sub Text8__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Text8, Text34, Text35, Text10, Text14 and Text6 print the column numbers 1 to 6 as
        ' constant strings in a row under the captions.
        e.Value = "1"
    End Sub
    Sub Text34__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "2"
    End Sub
    Sub Text35__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "3"
    End Sub
    Sub Text10__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "4"
    End Sub
    Sub Text4__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "VALOARE"
    End Sub
    Sub Text6__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "6"
    End Sub
    Sub Text13__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "CANT."
    End Sub
    Sub Text14__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "5"
    End Sub
    Sub Text44__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Data-band cells pass the raw field through CheckExcelValue and then through the
        ' component's own TextFormat, so number and date formatting is controlled by each
        ' component's format setting rather than here.
        e.Value = Me.Text44.TextFormat.Format(CheckExcelValue(sender, wtbl.DATA_SCFUNC))
    End Sub
    Sub Text21__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text21.TextFormat.Format(CheckExcelValue(sender, wtbl.NR_INV))
    End Sub
    Sub Text12__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.DENUMIRE, True)
    End Sub
    Sub Text3__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.GEST, True)
    End Sub
    Sub Text9__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Row value is VAL_INV times CANTITATE rounded to 2 decimals, e.g. 1.2345 * 3 = 3.7035
        ' prints as 3.70. Data1__Rendering adds the same rounded product, so the total equals the
        ' sum of the printed values; changing the rounding in one place but not the other would
        ' make them disagree.
        e.Value = Me.Text9.TextFormat.Format(CheckExcelValue(sender, Math.Round(wtbl.VAL_INV * wtbl.CANTITATE, 2)))
    End Sub
    Sub Text16__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text16.TextFormat.Format(CheckExcelValue(sender, wtbl.CANTITATE))
    End Sub
    Sub Text17__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Line is the current row's sequence number within the band, so rows print as "1.", "2.",
        ' and so on.
        e.Value = ToString(sender, Line, True) & "."
    End Sub
    Sub Text112__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The expression inside the placeholder mirrors the per-row calculation, but the printed
        ' total is supplied by Text112_GetValue_End from Text112_Sum once Data1 has finished.
        e.Value = "#%#{Sum(Data1,Round(wtbl.VAL_INV*wtbl.CANTITATE,2))}"
        e.StoreToPrinted = True
    End Sub
    Function Text112_GetValue_End(ByVal sender As StiComponent) As String
        ' Reads the accumulated sum, converts it to Decimal through ChangeType, and then applies
        ' CheckExcelValue and Text112's format the same way the row cells do.
        Text112_GetValue_End = Me.Text112.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text112_Sum.GetValue(), GetType(Decimal), True))))
    End Function
    Sub Text18__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Wraps the same Line counter in parentheses, e.g. "(5)".
        e.Value = "(" + ToString(sender, Line, True) + ")"
    End Sub
    ''' <summary>
    ''' Runs after the whole report has rendered and inspects only the last rendered page. It relies
    ''' on at least one page having been rendered, since it reads the item at index Count - 1.
    ''' </summary>
    Sub Lista_iesire_folosinta_EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim pignum As StiPage
        pignum = RenderedPages.Items(RenderedPages.Count - 1)
        ' The test is purely a component count: a last page holding exactly four components is
        ' removed, and a page with any other count is kept.
        If pignum.GetComponents().Count = 4 Then
            RenderedPages.RemoveAt(RenderedPages.Count - 1)
        End If
    End Sub
    Sub Data1__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Resetting the accumulator and clearing Text112's text when the band starts means a
        ' second render begins again from zero instead of adding to the previous total.
        Me.Text112_Sum.Init()
        Me.Text112.TextValue = ""
    End Sub
    Sub Data1__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Attached only after the last row, so the callback reads the complete sum rather than a
        ' partial one.
        Me.Text112.SetText(AddressOf Text112_GetValue_End)
    End Sub
    Sub Data1__Rendering(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Called once per data row and adds the same rounded product that Text9 prints. For
        ' example, rows of 3.7035 and 1.0045 add 3.70 + 1.00 = 4.70, whereas summing before
        ' rounding would give 4.7080, which rounds to 4.71.
        Me.Text112_Sum.CalcItem(Math.Round(wtbl.VAL_INV * wtbl.CANTITATE, 2))
    End Sub
    Sub Lista_iesire_folosintaWordsToEnd__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Attaches the page-counter callback after rendering ends, which replaces each stored
        ' "#%#" placeholder in Text50 with the final "pagina n/total" text.
        Me.Text50.SetText(AddressOf Text50_GetValue_End)
    End Sub
End Class
