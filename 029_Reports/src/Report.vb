' Builds a Stimulsoft report that prints a goods-reception note: a page header, one group per
' NR_DOC value with document details and column headings, a filtered data band of items from wtbl,
' and a group footer with totals. Each component gets its text from a matching __GetValue handler,
' which returns a constant, a public string variable or a field of the current wtbl row. The three
' money totals and the page counter are deferred: their handlers emit a #%# placeholder with
' StoreToPrinted set, and EndRender handlers later swap in _End functions that compute the final
' text. Group totals depend on a fixed order of calls: GroupHeader1__BeginRender resets the sums,
' DATA1__Rendering adds each row, and GroupHeader1__EndRender attaches the readers.
Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Public variables read by the handlers below. var_densoc, var_cf and wDen_gest are printed in
    ''' the page header, and var_nrdoc is the key the Data1 filter compares against, so these need
    ''' values before the report renders.
    ''' </summary>
    Public var_lunaRO As String, var_an As String, var_densoc As String, var_cf As String, var_titlu As String
    Public w_dataOra As String, wDen_gest As String, var_nrdoc As String
    Public Page1 As Stimulsoft.Report.Components.StiPage
    Public PageHeader1 As Stimulsoft.Report.Components.StiPageHeaderBand
    Public PageFooter1 As Stimulsoft.Report.Components.StiPageFooterBand
    Public Text50 As Stimulsoft.Report.Components.StiText
    Public Text28 As Stimulsoft.Report.Components.StiText
    Public Text51 As Stimulsoft.Report.Components.StiText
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
    Public Text9 As Stimulsoft.Report.Components.StiText
    Public Text10 As Stimulsoft.Report.Components.StiText
    Public Text43 As Stimulsoft.Report.Components.StiText
    Public Text44 As Stimulsoft.Report.Components.StiText
    Public Text13 As Stimulsoft.Report.Components.StiText
    Public Text3 As Stimulsoft.Report.Components.StiText
    Public Text46 As Stimulsoft.Report.Components.StiText
    Public Text14 As Stimulsoft.Report.Components.StiText
    Public Text16 As Stimulsoft.Report.Components.StiText
    Public HorizontalLine8 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive18 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive16 As Stimulsoft.Report.Components.StiEndPointPrimitive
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
    Public StartPointPrimitive6 As Stimulsoft.Report.Components.StiStartPointPrimitive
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
    Public EndPointPrimitive6 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public Data1 As Stimulsoft.Report.Components.StiDataBand
    Public Panel2 As Stimulsoft.Report.Components.StiPanel
    Public Text61 As Stimulsoft.Report.Components.StiText
    Public Panel1 As Stimulsoft.Report.Components.StiPanel
    Public Text18 As Stimulsoft.Report.Components.StiText
    Public Text19 As Stimulsoft.Report.Components.StiText
    Public Text45 As Stimulsoft.Report.Components.StiText
    Public Text47 As Stimulsoft.Report.Components.StiText
    Public Text48 As Stimulsoft.Report.Components.StiText
    Public Text60 As Stimulsoft.Report.Components.StiText
    Public Text12 As Stimulsoft.Report.Components.StiText
    Public Text62 As Stimulsoft.Report.Components.StiText
    Public GroupFooter1 As Stimulsoft.Report.Components.StiGroupFooterBand
    Public Text21 As Stimulsoft.Report.Components.StiText
    Public Text22 As Stimulsoft.Report.Components.StiText
    Public Text23 As Stimulsoft.Report.Components.StiText
    Public Text1 As Stimulsoft.Report.Components.StiText
    Public Text54 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Running sum for the Text54 group-footer total. It is filled row by row in DATA1__Rendering
    ''' and read in Text54_GetValue_End. Text53_Sum and Text8_Sum follow the same pattern for their
    ''' own columns.
    ''' </summary>
    Public Text54_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text55 As Stimulsoft.Report.Components.StiText
    Public Text53 As Stimulsoft.Report.Components.StiText
    Public Text53_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text56 As Stimulsoft.Report.Components.StiText
    Public Text59 As Stimulsoft.Report.Components.StiText
    Public Text8 As Stimulsoft.Report.Components.StiText
    Public Text8_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public HorizontalLine17 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLine18 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive32 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive32 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive31 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive31 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive30 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive30 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLine6 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLine2 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive29 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive29 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public VerticalLine29 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine30 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine31 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine32 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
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
    Public VerticalLine18 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine20 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine21 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine23 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine4 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine6 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public EndPointPrimitive28 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public Page1_Watermark As Stimulsoft.Report.Components.StiWatermark
    Public Report_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings
    ''' <summary>
    ''' Data source whose current-row fields (NR_DOC, NIR_NR, VAL_INV, CANTITATE, TVA_UNITAR_NIR and
    ''' others) are read by almost every handler, so each value depends on which row is current when
    ''' that handler runs.
    ''' </summary>
    Public wtbl As wtblDataSource

    ''' <summary>
    ''' The base StiReport constructor runs first, then InitializeComponent. The handlers below
    ''' dereference component fields such as Text37 and Text54_Sum, so those fields must be set up
    ''' by this point.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Page counter. TotalPageCount is not final while pages are still rendering, so the handler
    ''' emits a #%# placeholder kept on the printed component. ReportWordsToEnd__EndRender later
    ''' rebinds Text50 to Text50_GetValue_End, which produces the final text.
    ''' </summary>
    Public Sub Text50__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#pagina {PageNumber} din {TotalPageCount}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Builds the final page-counter text once the page count is known. For example, page 2 of a
    ''' 5-page report yields "pagina 2 din 5".
    ''' </summary>
    Public Function Text50_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim _result_ As String = "pagina " + Stimulsoft.Report.StiReport.ToString(sender, PageNumber, True) + " din " + Stimulsoft.Report.StiReport.ToString(sender, TotalPageCount, True)
        Return _result_
    End Function

    ''' <summary>
    ''' Fixed footer credit line. The trailing CrLf adds an empty line below the text.
    ''' </summary>
    Public Sub Text28__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "(c) Northwind Systems www.northwind-systems.example" + ControlChars.CrLf
    End Sub

    Public Sub Text51__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "(c) Northwind Systems S.R.L. "
    End Sub

    ''' <summary>
    ''' Group condition for GroupHeader1. A new group, with its own header, sums and footer, starts
    ''' whenever NR_DOC changes from one row to the next.
    ''' </summary>
    Public Sub GroupHeader1__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        e.Value = wtbl.NR_DOC
    End Sub

    ''' <summary>
    ''' Column headings and labels from here through Text6 are constants. Where a heading contains
    ''' CrLf, as in Text20, Text27, Text25 and Text38, it breaks into two lines inside its cell.
    ''' </summary>
    Public Sub Text11__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "NR."
    End Sub

    Public Sub Text17__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "CRT."
    End Sub

    Public Sub Text20__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Denumirea materialelor" + ControlChars.CrLf
    End Sub

    Public Sub Text24__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "U.M."
    End Sub

    Public Sub Text26__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "CONT"
    End Sub

    Public Sub Text27__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Adaos" + ControlChars.CrLf + "comercial"
    End Sub

    Public Sub Text2__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "R E C E P T I O N A T" + ControlChars.CrLf
    End Sub

    Public Sub Text15__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cantitate"
    End Sub

    Public Sub Text25__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "P.U. livrare" + ControlChars.CrLf + "  fara TVA"
    End Sub

    Public Sub Text38__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Valoare totala" + ControlChars.CrLf + "   fara TVA"
    End Sub

    Public Sub Text40__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TVA"
    End Sub

    Public Sub Text5__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "NUMAR DOCUMENT"
    End Sub

    Public Sub Text6__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "DATA DOCUMENT"
    End Sub

    ''' <summary>
    ''' Reception number for the group header, taken from the wtbl row that is current when the
    ''' header renders.
    ''' </summary>
    Public Sub Text36__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Stimulsoft.Report.StiReport.ToString(sender, wtbl.NIR_NR, True)
    End Sub

    ''' <summary>
    ''' The document date is passed through CheckExcelValue and then formatted by Text37's own
    ''' TextFormat, so the display pattern is set on the component rather than here.
    ''' </summary>
    Public Sub Text37__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text37.TextFormat.Format(CheckExcelValue(sender, wtbl.NIR_DATA))
    End Sub

    Public Sub Text4__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = " COD FISCAL :"
    End Sub

    Public Sub Text7__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "NOTA DE RECEPTIE SI CONSTATARE DE DIFERENTE"
    End Sub

    Public Sub Text9__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "GESTIUNEA"
    End Sub

    ''' <summary>
    ''' Prints the wDen_gest variable, not a data field. The value is therefore the same for every
    ''' group.
    ''' </summary>
    Public Sub Text10__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Stimulsoft.Report.StiReport.ToString(sender, wDen_gest, True)
    End Sub

    Public Sub Text43__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "FURNIZOR : "
    End Sub

    ''' <summary>
    ''' Supplier name from the current row, shaped by Text44's TextFormat.
    ''' </summary>
    Public Sub Text44__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text44.TextFormat.Format(CheckExcelValue(sender, wtbl.DFUR))
    End Sub

    ''' <summary>
    ''' Fiscal code comes from the var_cf variable and is identical in every group.
    ''' </summary>
    Public Sub Text13__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Stimulsoft.Report.StiReport.ToString(sender, var_cf, True)
    End Sub

    Public Sub Text3__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = " UNITATEA :"
    End Sub

    Public Sub Text46__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Stimulsoft.Report.StiReport.ToString(sender, var_densoc, True)
    End Sub

    Public Sub Text14__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "FACTURA"
    End Sub

    ''' <summary>
    ''' Invoice number from the row's DOC_NR, shaped by Text16's TextFormat.
    ''' </summary>
    Public Sub Text16__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text16.TextFormat.Format(CheckExcelValue(sender, wtbl.DOC_NR))
    End Sub

    Public Sub GroupHeader1_BeforePrint(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Row filter for Data1. A row prints, and is counted in the totals, only when its NIR_NR
    ''' equals var_nrdoc. Rows that fail the filter never reach DATA1__Rendering, so they do not
    ''' affect any sum.
    ''' </summary>
    Public Sub Data1__GetFilter(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiFilterEventArgs)
        e.Value = (wtbl.NIR_NR = var_nrdoc)
    End Sub

    ''' <summary>
    ''' Line is the current row's position in the band, printed as an ordinal with a trailing dot.
    ''' For example, the third row shows "3.".
    ''' </summary>
    Public Sub Text61__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Stimulsoft.Report.StiReport.ToString(sender, Line, True) + "."
    End Sub

    ''' <summary>
    ''' Quantity of the current row, shaped by Text18's TextFormat.
    ''' </summary>
    Public Sub Text18__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text18.TextFormat.Format(CheckExcelValue(sender, wtbl.CANTITATE))
    End Sub

    Public Sub Text19__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Stimulsoft.Report.StiReport.ToString(sender, wtbl.CONT_MF, True)
    End Sub

    ''' <summary>
    ''' Per-unit VAT value of the row, shaped by Text45's TextFormat.
    ''' </summary>
    Public Sub Text45__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text45.TextFormat.Format(CheckExcelValue(sender, wtbl.TVA_UNITAR_NIR))
    End Sub

    ''' <summary>
    ''' Row value without VAT, rounded to two decimals with exactly the expression Text54_Sum
    ''' accumulates, so the printed rows add up to the footer total. For example, VAL_INV 10.50 with
    ''' CANTITATE 3 gives 31.50.
    ''' </summary>
    Public Sub Text47__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text47.TextFormat.Format(CheckExcelValue(sender, System.Math.Round((wtbl.VAL_INV * wtbl.CANTITATE), 2)))
    End Sub

    ''' <summary>
    ''' Prints the fixed text "0.00" through Text48's format, independent of the current row's data.
    ''' </summary>
    Public Sub Text48__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text48.TextFormat.Format(CheckExcelValue(sender, "0.00"))
    End Sub

    ''' <summary>
    ''' Unit price without VAT, shaped by Text60's TextFormat.
    ''' </summary>
    Public Sub Text60__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text60.TextFormat.Format(CheckExcelValue(sender, wtbl.VAL_INV))
    End Sub

    Public Sub Text12__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Stimulsoft.Report.StiReport.ToString(sender, wtbl.DENUMIRE, True)
    End Sub

    ''' <summary>
    ''' The unit column always shows "BUC", whatever the row contains.
    ''' </summary>
    Public Sub Text62__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "BUC"
    End Sub

    ''' <summary>
    ''' Signature and footer labels from here through Text1 are constants.
    ''' </summary>
    Public Sub Text21__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "INTOCMIT"
    End Sub

    Public Sub Text22__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "GESTIONAR"
    End Sub

    Public Sub Text23__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "COMISIA DE RECEPTIE"
    End Sub

    Public Sub Text1__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL DOCUMENT : "
    End Sub

    ''' <summary>
    ''' Deferred group total without VAT. The expression in the placeholder matches the one
    ''' DATA1__Rendering feeds to Text54_Sum, and the two should be changed together.
    ''' GroupHeader1__EndRender later replaces this placeholder with Text54_GetValue_End.
    ''' </summary>
    Public Sub Text54__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(DATA1,Math.Round(wtbl.VAL_INV*wtbl.CANTITATE,2))}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Reads the accumulated sum, converts it to Decimal through ChangeType, and formats it with
    ''' Text54's TextFormat. Because each row is rounded before it is added, three rows of VAL_INV
    ''' 0.333 and CANTITATE 1 total 0.99, not 1.00.
    ''' </summary>
    Public Function Text54_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim _result_ As String = Text54.TextFormat.Format(CheckExcelValue(sender, CType(Stimulsoft.Report.StiReport.ChangeType(Text54_Sum.GetValue(), GetType(System.Decimal), True), System.Decimal)))
        Return _result_
    End Function

    Public Sub Text55__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Like Text48, this prints the fixed "0.00" through the component's format.
        e.Value = Text55.TextFormat.Format(CheckExcelValue(sender, "0.00"))
    End Sub

    ''' <summary>
    ''' Deferred group total including VAT. It rounds (VAL_INV + TVA_UNITAR_NIR) * CANTITATE per
    ''' row, mirroring Text53_Sum in DATA1__Rendering.
    ''' </summary>
    Public Sub Text53__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(DATA1,Math.Round((wtbl.VAL_INV+wtbl.TVA_UNITAR_NIR)*wtbl.CANTITATE,2))}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Formats Text53_Sum as Decimal. Because this column rounds the combined amount per row, it
    ''' can differ by cents from Text54 plus Text8. For example, VAL_INV 0.004 and TVA_UNITAR_NIR
    ''' 0.004 with CANTITATE 1 add 0.01 here but 0.00 to each of the other two sums.
    ''' </summary>
    Public Function Text53_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim _result_ As String = Text53.TextFormat.Format(CheckExcelValue(sender, CType(Stimulsoft.Report.StiReport.ChangeType(Text53_Sum.GetValue(), GetType(System.Decimal), True), System.Decimal)))
        Return _result_
    End Function

    ''' <summary>
    ''' Text56 and Text59 are the opening and closing brackets printed around the with-VAT total.
    ''' </summary>
    Public Sub Text56__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "(Total cu tva"
    End Sub

    Public Sub Text59__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ")"
    End Sub

    ''' <summary>
    ''' Deferred group VAT total. It rounds TVA_UNITAR_NIR * CANTITATE per row, mirroring Text8_Sum
    ''' in DATA1__Rendering.
    ''' </summary>
    Public Sub Text8__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(DATA1,Math.Round(wtbl.TVA_UNITAR_NIR*wtbl.CANTITATE,2))}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Formats Text8_Sum as Decimal with Text8's TextFormat. Example: TVA_UNITAR_NIR 2.00 with
    ''' CANTITATE 3 contributes 6.00.
    ''' </summary>
    Public Function Text8_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim _result_ As String = Text8.TextFormat.Format(CheckExcelValue(sender, CType(Stimulsoft.Report.StiReport.ChangeType(Text8_Sum.GetValue(), GetType(System.Decimal), True), System.Decimal)))
        Return _result_
    End Function

    ''' <summary>
    ''' Runs at the start of each group. Init zeroes the three sums so one document's totals do not
    ''' carry into the next group, and clearing TextValue drops any text left on the total
    ''' components from the previous group. This must run before the group's first DATA1__Rendering
    ''' call.
    ''' </summary>
    Public Sub GroupHeader1__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text54_Sum.Init()
        DirectCast(Me.Text54, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text53_Sum.Init()
        DirectCast(Me.Text53, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text8_Sum.Init()
        DirectCast(Me.Text8, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
    End Sub

    ''' <summary>
    ''' Runs when the group header has finished rendering. It rebinds the three total components to
    ''' their _End functions, which read the sums accumulated from this group's rows and replace the
    ''' #%# placeholders with the final formatted amounts.
    ''' </summary>
    Public Sub GroupHeader1__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text54.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text54_GetValue_End))
        Text53.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text53_GetValue_End))
        Text8.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text8_GetValue_End))
    End Sub

    ''' <summary>
    ''' Called once per row that passes the Data1 filter. Each amount is rounded to two decimals
    ''' before it is added. For example, VAL_INV 10.50, TVA_UNITAR_NIR 2.00 and CANTITATE 3 add
    ''' 31.50, 37.50 and 6.00 to the three sums.
    ''' </summary>
    Public Sub DATA1__Rendering(ByVal sender As Object, ByVal e As System.EventArgs)
        Text54_Sum.CalcItem(System.Math.Round((wtbl.VAL_INV * wtbl.CANTITATE), 2))
        Text53_Sum.CalcItem(System.Math.Round(((wtbl.VAL_INV + wtbl.TVA_UNITAR_NIR) * wtbl.CANTITATE), 2))
        Text8_Sum.CalcItem(System.Math.Round((wtbl.TVA_UNITAR_NIR * wtbl.CANTITATE), 2))
    End Sub

    ''' <summary>
    ''' At the end of rendering, TotalPageCount is final, so Text50 is rebound to
    ''' Text50_GetValue_End. Every stored page counter then resolves to its own page number out of
    ''' the full total.
    ''' </summary>
    Public Sub ReportWordsToEnd__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text50.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text50_GetValue_End))
    End Sub

End Class
