' Builds a Stimulsoft report whose title line reads "SITUATIA AMORTIZARII MIJLOACELOR FIXE LA DATA
' DE" followed by wdata2. The caller fills the public string fields and the wtbl data source, and
' the report engine then calls each GetValue handler while rendering. Title and page-header cells
' read the string fields. Data1 cells read the current wtbl row, grouped by CONT_MF. Total cells
' and the page counter first emit a "#%#" placeholder with StoreToPrinted set, and the matching
' _GetValue_End function later returns the final formatted text. Panel3_Conditions switches off
' one panel for rows whose VAL_REEEVAL is zero.
Imports System
Imports System.Drawing
Imports System.Drawing.Printing
Imports Stimulsoft.Base
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Export
Imports Stimulsoft.Report.Units

Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Public string fields hold header values that the caller sets before rendering; the handlers
    ''' only read them. wdata1 fills two header cells, and wdata2 fills both the title and a header
    ''' cell.
    ''' </summary>
    Public var_lunaRO As String
    Public var_an As String
    Public var_densoc As String
    Public var_cf As String
    Public wdata1 As String
    Public wdata2 As String
    Public wGsAles As String
    Public pDenC As String
    ''' <summary>
    ''' Component fields are assigned during InitializeComponent. Handlers such as Text13__GetValue
    ''' read their TextFormat through these fields, so renaming a component means renaming both the
    ''' field and its handlers.
    ''' </summary>
    Public Page1 As Stimulsoft.Report.Components.StiPage
    Public ReportTitle1 As Stimulsoft.Report.Components.StiReportTitleBand
    Public Text46 As Stimulsoft.Report.Components.StiText
    Public Text27 As Stimulsoft.Report.Components.StiText
    Public Text47 As Stimulsoft.Report.Components.StiText
    Public Text63 As Stimulsoft.Report.Components.StiText
    Public PageFooter1 As Stimulsoft.Report.Components.StiPageFooterBand
    Public Text50 As Stimulsoft.Report.Components.StiText
    Public Text51 As Stimulsoft.Report.Components.StiText
    Public PageHeader1 As Stimulsoft.Report.Components.StiPageHeaderBand
    Public Text3 As Stimulsoft.Report.Components.StiText
    Public Text4 As Stimulsoft.Report.Components.StiText
    Public Text8 As Stimulsoft.Report.Components.StiText
    Public Text9 As Stimulsoft.Report.Components.StiText
    Public Text11 As Stimulsoft.Report.Components.StiText
    Public Text22 As Stimulsoft.Report.Components.StiText
    Public Text5 As Stimulsoft.Report.Components.StiText
    Public Text10 As Stimulsoft.Report.Components.StiText
    Public Text25 As Stimulsoft.Report.Components.StiText
    Public Text26 As Stimulsoft.Report.Components.StiText
    Public Text29 As Stimulsoft.Report.Components.StiText
    Public Text30 As Stimulsoft.Report.Components.StiText
    Public Text48 As Stimulsoft.Report.Components.StiText
    Public Text6 As Stimulsoft.Report.Components.StiText
    Public Text23 As Stimulsoft.Report.Components.StiText
    Public Text24 As Stimulsoft.Report.Components.StiText
    Public Text28 As Stimulsoft.Report.Components.StiText
    Public Text49 As Stimulsoft.Report.Components.StiText
    Public Text52 As Stimulsoft.Report.Components.StiText
    Public Text54 As Stimulsoft.Report.Components.StiText
    Public Text53 As Stimulsoft.Report.Components.StiText
    Public Text55 As Stimulsoft.Report.Components.StiText
    Public Text61 As Stimulsoft.Report.Components.StiText
    Public HorizontalLine1 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLine5 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLine2 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive1 As Stimulsoft.Report.Components.StiStartPointPrimitive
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
    Public EndPointPrimitive10 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive11 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive11 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive12 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive12 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive13 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive13 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive9 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive14 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive9 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive14 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLine3 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive15 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive15 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public GroupHeader2 As Stimulsoft.Report.Components.StiGroupHeaderBand
    Public Data1 As Stimulsoft.Report.Components.StiDataBand
    Public Text12 As Stimulsoft.Report.Components.StiText
    Public Text13 As Stimulsoft.Report.Components.StiText
    Public Text14 As Stimulsoft.Report.Components.StiText
    Public Text16 As Stimulsoft.Report.Components.StiText
    Public Text17 As Stimulsoft.Report.Components.StiText
    Public Text18 As Stimulsoft.Report.Components.StiText
    Public Text19 As Stimulsoft.Report.Components.StiText
    Public Text31 As Stimulsoft.Report.Components.StiText
    Public Text32 As Stimulsoft.Report.Components.StiText
    Public Text1 As Stimulsoft.Report.Components.StiText
    Public Text15 As Stimulsoft.Report.Components.StiText
    Public Text56 As Stimulsoft.Report.Components.StiText
    Public Text2 As Stimulsoft.Report.Components.StiText
    Public txtCont As Stimulsoft.Report.Components.StiText
    Public Panel3 As Stimulsoft.Report.Components.StiPanel
    Public Text7 As Stimulsoft.Report.Components.StiText
    Public Text62 As Stimulsoft.Report.Components.StiText
    Public Text64 As Stimulsoft.Report.Components.StiText
    Public Text65 As Stimulsoft.Report.Components.StiText
    Public HorizontalLinePrimitive1 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public GroupFooter2 As Stimulsoft.Report.Components.StiGroupFooterBand
    Public Text20 As Stimulsoft.Report.Components.StiText
    Public Text34 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Each _Sum service is the aggregate behind one total cell. Its GetValue is read only in that
    ''' cell's _GetValue_End function, after the engine has fed it the rows of the cell's band.
    ''' </summary>
    Public Text34_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text35 As Stimulsoft.Report.Components.StiText
    Public Text35_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text57 As Stimulsoft.Report.Components.StiText
    Public Text57_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text58 As Stimulsoft.Report.Components.StiText
    Public Text58_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text59 As Stimulsoft.Report.Components.StiText
    Public Text59_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public HorizontalLine6 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    ''' <summary>
    ''' GroupFooter1 has its own set of sum services (Text36_Sum to Text40_Sum), separate from
    ''' GroupFooter2's. Their totals therefore accumulate and reset with GroupFooter1's group, not
    ''' with the CONT_MF group.
    ''' </summary>
    Public GroupFooter1 As Stimulsoft.Report.Components.StiGroupFooterBand
    Public Panel1 As Stimulsoft.Report.Components.StiPanel
    Public Text36 As Stimulsoft.Report.Components.StiText
    Public Text36_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text37 As Stimulsoft.Report.Components.StiText
    Public Text37_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text38 As Stimulsoft.Report.Components.StiText
    Public Text38_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text39 As Stimulsoft.Report.Components.StiText
    Public Text39_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text40 As Stimulsoft.Report.Components.StiText
    Public Text40_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text21 As Stimulsoft.Report.Components.StiText
    Public ReportSummary1 As Stimulsoft.Report.Components.StiReportSummaryBand
    Public Panel2 As Stimulsoft.Report.Components.StiPanel
    Public Text33 As Stimulsoft.Report.Components.StiText
    Public Text41 As Stimulsoft.Report.Components.StiText
    Public Text41_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text42 As Stimulsoft.Report.Components.StiText
    Public Text42_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text43 As Stimulsoft.Report.Components.StiText
    Public Text43_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text44 As Stimulsoft.Report.Components.StiText
    Public Text44_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text45 As Stimulsoft.Report.Components.StiText
    Public Text45_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public VerticalLine9 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine14 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine6 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine8 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine11 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine13 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine3 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine4 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine7 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine10 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine12 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine5 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine15 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public Page1_Watermark As Stimulsoft.Report.Components.StiWatermark
    Public Report_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings

    ''' <summary>
    ''' Data source whose current-row properties (CONT_MF, VAL_INV, VAL_AMO and others) every Data1
    ''' and group handler reads. A value is valid only while the engine is positioned on a row.
    ''' </summary>
    Public wtbl As wtblDataSource

    ''' <summary>
    ''' InitializeComponent must run first so that every component field, sum service and event
    ''' handler exists before the engine renders.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Each handler turns a value into text through the report's ToString helper, with sender
    ''' passed as the component being rendered.
    ''' </summary>
    Public Sub Text46__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_densoc, True)
    End Sub

    Public Sub Text27__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Builds the title as a fixed prefix plus wdata2. The same date string also appears in
        ' Text55, so both places change together.
        e.Value = "SITUATIA AMORTIZARII MIJLOACELOR FIXE LA DATA DE " & ToString(sender, wdata2, True)
    End Sub

    Public Sub Text47__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cod fiscal : " & ToString(sender, var_cf, True)
    End Sub

    Public Sub Text63__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Shows wGsAles unchanged. It is never combined with other text.
        e.Value = ToString(sender, wGsAles, True)
    End Sub

    Public Sub Text50__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' A value starting with "#%#" plus StoreToPrinted makes the engine keep the cell for a
        ' final pass, because TotalPageCount is not known while pages are still being built.
        ' Text50_GetValue_End supplies the real text.
        e.Value = "#%#pagina {PageNumber} din {TotalPageCount}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text50_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
        ' Runs after all pages exist, so TotalPageCount is final. For example, page 2 of 5 yields
        ' "pagina 2 din 5".
        Dim _Text50_ As String = "pagina " & ToString(sender, PageNumber, True) & " din " & ToString(sender, TotalPageCount, True)
        Return _Text50_
    End Function

    Public Sub Text51__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Constant footer text that does not depend on data or parameters.
        e.Value = "(c) Northwind Systems  www.northwind.example"
    End Sub

    ''' <summary>
    ''' The column-heading handlers from here to Text53 return fixed literals. A heading is changed
    ''' by editing its literal, and some labels repeat ("Nr.", "Inventar", "Amortizat"), so each
    ''' occurrence must be edited separately.
    ''' </summary>
    Public Sub Text3__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Nr."
    End Sub

    Public Sub Text4__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cod"
    End Sub

    Public Sub Text8__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Denumire"
    End Sub

    Public Sub Text9__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Nr."
    End Sub

    Public Sub Text11__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Data"
    End Sub

    Public Sub Text22__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Crt."
    End Sub

    Public Sub Text5__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Valoare"
    End Sub

    Public Sub Text10__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Amortizat"
    End Sub

    Public Sub Text25__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Inventar"
    End Sub

    Public Sub Text26__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Inventar"
    End Sub

    Public Sub Text29__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Intrare"
    End Sub

    Public Sub Text30__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cant."
    End Sub

    Public Sub Text48__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Clasificare"
    End Sub

    Public Sub Text6__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Durata"
    End Sub

    Public Sub Text23__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "NrLuni"
    End Sub

    Public Sub Text24__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Valoare ramasa"
    End Sub

    Public Sub Text28__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Text28 and Text49 both show wdata1, so the two header cells always carry the same date.
        e.Value = ToString(sender, wdata1, True)
    End Sub

    Public Sub Text49__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wdata1, True)
    End Sub

    Public Sub Text52__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Rata"
    End Sub

    Public Sub Text54__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "lunara"
    End Sub

    Public Sub Text53__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Amortizat"
    End Sub

    Public Sub Text55__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wdata2, True)
    End Sub

    Public Sub Text61__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' pDenC appears here in the page header and again in the group-total label built by
        ' Text20.
        e.Value = ToString(sender, pDenC, True)
    End Sub

    Public Sub GroupHeader2__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiValueEventArgs)
        ' The group condition is CONT_MF. The engine starts a new GroupHeader2, and therefore a
        ' new GroupFooter2 total set, each time this value changes between rows, so rows must
        ' arrive ordered by CONT_MF for each value to form one group.
        e.Value = wtbl.CONT_MF
    End Sub

    Public Sub Text12__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.COD_CL, True)
    End Sub

    Public Sub Text13__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Numeric and date cells pass the raw row value through CheckExcelValue and then through
        ' the component's own TextFormat. Number or date appearance is changed in that format, not
        ' in the handler.
        e.Value = Text13.TextFormat.Format(CheckExcelValue(sender, wtbl.DURATA))
    End Sub

    Public Sub Text14__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.DENUMIRE, True)
    End Sub

    Public Sub Text16__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.NR_INV, True)
    End Sub

    Public Sub Text17__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text17.TextFormat.Format(CheckExcelValue(sender, wtbl.NR_LUNI))
    End Sub

    Public Sub Text18__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text18.TextFormat.Format(CheckExcelValue(sender, wtbl.DOC_DATA))
    End Sub

    Public Sub Text19__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text19.TextFormat.Format(CheckExcelValue(sender, wtbl.VAL_INV))
    End Sub

    Public Sub Text31__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text31.TextFormat.Format(CheckExcelValue(sender, wtbl.CANTITATE))
    End Sub

    Public Sub Text32__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text32.TextFormat.Format(CheckExcelValue(sender, wtbl.VAL_AMO))
    End Sub

    Public Sub Text1__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Derived per row as VAL_INV minus VAL_AMO, with no stored column behind it. For example,
        ' VAL_INV 1000 and VAL_AMO 400 give 600. The footer cells Text57 and Text38 sum the same
        ' expression.
        e.Value = Text1.TextFormat.Format(CheckExcelValue(sender, wtbl.VAL_INV - wtbl.VAL_AMO))
    End Sub

    Public Sub Text15__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text15.TextFormat.Format(CheckExcelValue(sender, wtbl.VAL_AMO_LUNA))
    End Sub

    Public Sub Text56__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Derived per row as VAL_AMO plus VAL_AMO_LUNA. For example, 400 plus 50 gives 450. Text59
        ' sums the same expression in the group footer.
        e.Value = Text56.TextFormat.Format(CheckExcelValue(sender, wtbl.VAL_AMO + wtbl.VAL_AMO_LUNA))
    End Sub

    Public Sub Text2__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' LineThrough is the report's running line number for the data band, and a dot is appended
        ' after it. The third row therefore shows "3.".
        e.Value = ToString(sender, LineThrough, True) & "."
    End Sub

    Public Sub txtCont__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Shows the current row's CONT_MF, the same value that GroupHeader2 groups on.
        e.Value = ToString(sender, wtbl.CONT_MF, True)
    End Sub

    ''' <summary>
    ''' Runs for each rendering of Panel3. When VAL_REEEVAL is exactly 0, the panel gets a
    ''' transparent brush, no border and Enabled = False, so it is not output for that row. Any
    ''' non-zero value, negative ones included, leaves the panel as designed.
    ''' </summary>
    Private Sub Panel3_Conditions(sender As System.Object, e As System.EventArgs)
        If wtbl.VAL_REEEVAL = 0 Then
            CType(sender, IStiBrush).Brush = New StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text7__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Shows VAL_REEEVAL itself. Because of Panel3_Conditions, a zero value is not printed if
        ' this cell sits inside Panel3.
        e.Value = Text7.TextFormat.Format(CheckExcelValue(sender, wtbl.VAL_REEEVAL))
    End Sub

    Public Sub Text62__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Valoare reevaluata:"
    End Sub

    Public Sub Text64__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Diferenta din reevaluare:"
    End Sub

    Public Sub Text65__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Subtracts VAL_REEEVAL, VAL_AMO and VAL_AMO_LUNA from VAL_INV. For example, 1000 - 300 -
        ' 400 - 50 gives 250. The result can be negative when the subtracted values exceed
        ' VAL_INV.
        e.Value = Text65.TextFormat.Format(CheckExcelValue(sender, wtbl.VAL_INV - wtbl.VAL_REEEVAL - wtbl.VAL_AMO - wtbl.VAL_AMO_LUNA))
    End Sub

    Public Sub Text20__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The group-total label joins pDenC and the current row's DENCONT with fixed spacing. In a
        ' group footer, that row is a row of the group just closed.
        e.Value = "TOTAL " & ToString(sender, pDenC, True) & "      " & ToString(sender, wtbl.DENCONT, True)
    End Sub

    Public Sub Text34__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Stores a Sum expression over Data1 as a placeholder. The engine resolves it at the end,
        ' and Text34_GetValue_End builds the printed text from Text34_Sum.
        e.Value = "#%#{Sum(Data1,wtbl.VAL_INV)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text34_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
        ' ChangeType converts the accumulated value to Decimal before CDec and formatting, so the
        ' aggregate's result is turned into a Decimal before reaching TextFormat. The same pattern
        ' repeats in every _GetValue_End total below.
        Dim _Text34_ As String = Text34.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text34_Sum.GetValue(), GetType(Decimal), True))))
        Return _Text34_
    End Function

    Public Sub Text35__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Group-footer total of VAL_AMO for the current CONT_MF group, resolved later by
        ' Text35_GetValue_End.
        e.Value = "#%#{Sum(Data1,wtbl.VAL_AMO)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text35_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim _Text35_ As String = Text35.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text35_Sum.GetValue(), GetType(Decimal), True))))
        Return _Text35_
    End Function

    Public Sub Text57__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The sum of per-row differences equals the sum of VAL_INV minus the sum of VAL_AMO. For
        ' example, rows (1000, 400) and (500, 100) give 600 + 400 = 1000, which matches 1500 -
        ' 500.
        e.Value = "#%#{Sum(Data1,wtbl.VAL_INV-wtbl.VAL_AMO)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text57_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim _Text57_ As String = Text57.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text57_Sum.GetValue(), GetType(Decimal), True))))
        Return _Text57_
    End Function

    Public Sub Text58__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Group total of VAL_AMO_LUNA, deferred the same way as the other totals.
        e.Value = "#%#{Sum(Data1,wtbl.VAL_AMO_LUNA)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text58_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim _Text58_ As String = Text58.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text58_Sum.GetValue(), GetType(Decimal), True))))
        Return _Text58_
    End Function

    Public Sub Text59__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Sums VAL_AMO plus VAL_AMO_LUNA per row. For example, rows (400, 50) and (100, 20) give
        ' 450 + 120 = 570, matching the Text56 values in those rows.
        e.Value = "#%#{Sum(Data1,wtbl.VAL_AMO+wtbl.VAL_AMO_LUNA)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text59_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim _Text59_ As String = Text59.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text59_Sum.GetValue(), GetType(Decimal), True))))
        Return _Text59_
    End Function

    ''' <summary>
    ''' Text36 to Text39 repeat the GroupFooter2 sum expressions but feed GroupFooter1's own sum
    ''' services. Their numbers differ from GroupFooter2's only because they accumulate over a
    ''' different group span.
    ''' </summary>
    Public Sub Text36__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.VAL_INV)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text36_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
        ' Reads Text36_Sum, not Text34_Sum. Pairing a cell with another cell's service would print
        ' the other footer's total.
        Dim _Text36_ As String = Text36.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text36_Sum.GetValue(), GetType(Decimal), True))))
        Return _Text36_
    End Function

    Public Sub Text37__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.VAL_AMO)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text37_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim _Text37_ As String = Text37.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text37_Sum.GetValue(), GetType(Decimal), True))))
        Return _Text37_
    End Function

    Public Sub Text38__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Per-row difference summed within GroupFooter1's span. This matches Text38_GetValue_End,
        ' which formats Text38_Sum.
        e.Value = "#%#{Sum(Data1,wtbl.VAL_INV-wtbl.VAL_AMO)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text38_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim _Text38_ As String = Text38.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text38_Sum.GetValue(), GetType(Decimal), True))))
        Return _Text38_
    End Function

    Public Sub Text39__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.VAL_AMO_LUNA)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text39_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
        ' The last deferred total. It formats Text39_Sum, the VAL_AMO_LUNA total for GroupFooter1,
        ' with Text39's own TextFormat.
        Dim _Text39_ As String = Text39.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text39_Sum.GetValue(), GetType(Decimal), True))))
        Return _Text39_
    End Function

End Class
