' Builds a printable price-change record on a Stimulsoft report. Each row of the wtbl data source
' shows a product's quantity, its old and new unit prices, the resulting values and VAT, and their
' differences. Rows are grouped by NR_DOC. For each group, the group-header begin handler resets
' two running sums, DATA1__Rendering adds each row's differences to them, and the group-header end
' handler hands the footer totals to end-of-render getters that read those sums. The page number
' text is deferred in the same way until the total page count is known. After rendering, a last
' page holding exactly two components is dropped.
Partial Public Class Modificare_preturi
    Inherits Stimulsoft.Report.StiReport

#Region " Rep Variables "
    Public var_lunaRO As String
    Public var_an As String
    ''' <summary>
    ''' Printed by Text46 beside the "UNITATEA :" label; it must be set before rendering, because
    ''' the getter reads it at render time.
    ''' </summary>
    Public var_densoc As String
    Public var_cf As String
    Public var_perioada As String
    Public var_titlu As String
    Public w_dataOra As String
    Public vComisRecep As String
    Public wIsTower As Boolean
    Public wstrfc As String
#End Region

    Public Page1 As Stimulsoft.Report.Components.StiPage
    Public PageHeader1 As Stimulsoft.Report.Components.StiPageHeaderBand
    Public PageFooter1 As Stimulsoft.Report.Components.StiPageFooterBand
    Public Text50 As Stimulsoft.Report.Components.StiText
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
    Public Text28 As Stimulsoft.Report.Components.StiText
    Public Text29 As Stimulsoft.Report.Components.StiText
    Public Text30 As Stimulsoft.Report.Components.StiText
    Public Text39 As Stimulsoft.Report.Components.StiText
    Public Text40 As Stimulsoft.Report.Components.StiText
    Public Text5 As Stimulsoft.Report.Components.StiText
    Public Text6 As Stimulsoft.Report.Components.StiText
    Public Text36 As Stimulsoft.Report.Components.StiText
    Public Text37 As Stimulsoft.Report.Components.StiText
    Public Text7 As Stimulsoft.Report.Components.StiText
    Public Text9 As Stimulsoft.Report.Components.StiText
    Public Text10 As Stimulsoft.Report.Components.StiText
    Public Text43 As Stimulsoft.Report.Components.StiText
    Public Text44 As Stimulsoft.Report.Components.StiText
    Public Text3 As Stimulsoft.Report.Components.StiText
    Public Text46 As Stimulsoft.Report.Components.StiText
    Public Text4 As Stimulsoft.Report.Components.StiText
    Public Text8 As Stimulsoft.Report.Components.StiText
    Public Text13 As Stimulsoft.Report.Components.StiText
    Public Text14 As Stimulsoft.Report.Components.StiText
    Public Text25 As Stimulsoft.Report.Components.StiText
    Public Text38 As Stimulsoft.Report.Components.StiText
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
    Public StartPointPrimitive48 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive24 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive49 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive25 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive50 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive26 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLine1 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive1 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public HorizontalLine3 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive3 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive3 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive5 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive5 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive6 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public HorizontalLine15 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public EndPointPrimitive21 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive1 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive6 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive2 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive2 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive4 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive4 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public Data1 As Stimulsoft.Report.Components.StiDataBand
    Public Panel2 As Stimulsoft.Report.Components.StiPanel
    Public Text61 As Stimulsoft.Report.Components.StiText
    Public Text18 As Stimulsoft.Report.Components.StiText
    Public Text34 As Stimulsoft.Report.Components.StiText
    Public Text35 As Stimulsoft.Report.Components.StiText
    Public Text45 As Stimulsoft.Report.Components.StiText
    Public Text47 As Stimulsoft.Report.Components.StiText
    Public Text48 As Stimulsoft.Report.Components.StiText
    Public Text49 As Stimulsoft.Report.Components.StiText
    Public Text12 As Stimulsoft.Report.Components.StiText
    Public Text62 As Stimulsoft.Report.Components.StiText
    Public Text16 As Stimulsoft.Report.Components.StiText
    Public Text19 As Stimulsoft.Report.Components.StiText
    Public Text32 As Stimulsoft.Report.Components.StiText
    Public Text31 As Stimulsoft.Report.Components.StiText
    Public GroupFooter1 As Stimulsoft.Report.Components.StiGroupFooterBand
    Public Text1 As Stimulsoft.Report.Components.StiText
    Public Text22 As Stimulsoft.Report.Components.StiText
    Public Text69 As Stimulsoft.Report.Components.StiText
    Public Text21 As Stimulsoft.Report.Components.StiText
    Public Text23 As Stimulsoft.Report.Components.StiText
    Public Text33 As Stimulsoft.Report.Components.StiText
    Public Text41 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Running total of the per-row value difference (new value minus old value). It is reset in
    ''' GroupHeader1__BeginRender, fed in DATA1__Rendering and read in Text41_GetValue_End, so its
    ''' figure covers only the current NR_DOC group.
    ''' </summary>
    Public Text41_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text42 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Running total of the per-row VAT difference, reset, fed and read on the same schedule as
    ''' Text41_Sum but for Text42.
    ''' </summary>
    Public Text42_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public HorizontalLine2 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public VerticalLine16 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine17 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine18 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine20 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine21 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine23 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine24 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine25 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine26 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine3 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine5 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine6 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive4 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive6 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public Page1_Watermark As Stimulsoft.Report.Components.StiWatermark
    Public Modificare_preturi_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings
    ''' <summary>
    ''' Current row of the report's data source; every data-bound getter reads its fields, so a
    ''' value reflects whichever row is being rendered when the getter runs.
    ''' </summary>
    Public wtbl As wtblDataSource

    ''' <summary>
    ''' Builds every component and aggregator field; all handlers below dereference those fields, so
    ''' nothing can be rendered before this runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub Text50__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The "#%#" prefix with StoreToPrinted keeps this expression unresolved in the printed
        ' page, because TotalPageCount is not known yet; Text50_GetValue_End later supplies the
        ' real text once Modificare_preturiWordsToEnd__EndRender installs it.
        e.Value = "#%#pagina {PageNumber}/{TotalPageCount}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text50_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        ' Runs after rendering, when both counters are final; on page 2 of a 5-page result it
        ' returns "pagina 2/5".
        Dim ret As String = "pagina " + ToString(sender, PageNumber, True) + "/" + ToString(sender, TotalPageCount, True)
        Return ret
    End Function


    Public Sub Text51__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "(c) Northwind Systems  www.northwind.example"
    End Sub

    Public Sub GroupHeader1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        ' Group condition value: a change of NR_DOC between consecutive rows starts a new group,
        ' with its own header and freshly reset totals.
        e.Value = wtbl.NR_DOC
    End Sub

    Public Sub Text11__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "NR."
    End Sub

    Public Sub Text17__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "CRT."
    End Sub

    Public Sub Text20__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The appended line break leaves an empty second line in the cell, so this heading
        ' occupies two text lines.
        e.Value = "Denumirea materialelor" & vbCrLf & ""
    End Sub

    Public Sub Text24__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "COD"
    End Sub

    Public Sub Text26__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "DIFERENTE"
    End Sub

    Public Sub Text27__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "CANTITATE"
    End Sub

    Public Sub Text2__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "ARTICOL" & vbCrLf & ""
    End Sub

    Public Sub Text15__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "U M "
    End Sub

    Public Sub Text28__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "PRET VECHI" & vbCrLf & ""
    End Sub

    Public Sub Text29__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "PRET UNITAR" & vbCrLf & "  fara TVA"
    End Sub

    Public Sub Text30__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "VALOARE"
    End Sub

    Public Sub Text39__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TVA"
    End Sub

    Public Sub Text40__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "%TVA"
    End Sub

    Public Sub Text5__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "NUMAR DOCUMENT"
    End Sub

    Public Sub Text6__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "DATA DOCUMENT"
    End Sub

    Public Sub Text36__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' ToString with True converts the document number to text for the header; it reads the row
        ' current when the group header renders.
        e.Value = ToString(sender, wtbl.NR_DOC, True)
    End Sub

    Public Sub Text37__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The date goes through CheckExcelValue and is then shaped by Text37's own TextFormat, so
        ' changing the displayed date pattern means changing that component's format, not this
        ' code.
        e.Value = Text37.TextFormat.Format(CheckExcelValue(sender, wtbl.DATA))
    End Sub

    Public Sub Text7__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "PROCES VERBAL DE MODIFICARE PRETURI"
    End Sub

    Public Sub Text9__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "GESTIUNEA"
    End Sub

    Public Sub Text10__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Joins store id and name with a slash, e.g. ID_GEST 3 and DEN_GEST "Central" print as "3
        ' / Central".
        e.Value = ToString(sender, wtbl.ID_GEST, True) & " / " & ToString(sender, wtbl.DEN_GEST, True)
    End Sub

    Public Sub Text43__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "EXPLICATIE : "
    End Sub

    Public Sub Text3__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "UNITATEA :"
    End Sub

    Public Sub Text46__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_densoc, True)
    End Sub

    Public Sub Text4__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "PRET NOU"
    End Sub

    Public Sub Text8__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "PRET UNITAR" & vbCrLf & "  fara TVA"
    End Sub

    Public Sub Text13__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "VALOARE"
    End Sub

    Public Sub Text14__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TVA"
    End Sub

    Public Sub Text25__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "VALOARE"
    End Sub

    Public Sub Text38__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TVA"
    End Sub

    Public Sub Text61__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Line is the report's running row number inside the data band; the third row prints "3.".
        e.Value = ToString(sender, Line, True) & "."
    End Sub

    Public Sub Text18__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text18.TextFormat.Format(CheckExcelValue(sender, wtbl.UM))
    End Sub

    Public Sub Text34__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' VAT difference per row: the gap between PRET_EAT and PRET_EA times the quantity, rounded
        ' to 2 decimals. For example, PRET_EAT 12.50, PRET_EA 10.00 and quantity 3 give 7.50.
        ' Text31 and Text42 subtract this same rounded figure.
        e.Value = Text34.TextFormat.Format(CheckExcelValue(sender, Math.Round((wtbl.PRET_EAT - wtbl.PRET_EA) * wtbl.CANTITATE, 2)))
    End Sub

    Public Sub Text35__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text35.TextFormat.Format(CheckExcelValue(sender, wtbl.PRET_EAT_TFT))
    End Sub

    Public Sub Text45__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text45.TextFormat.Format(CheckExcelValue(sender, wtbl.PRET_EA))
    End Sub

    Public Sub Text47__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text47.TextFormat.Format(CheckExcelValue(sender, wtbl.CANTITATE))
    End Sub

    Public Sub Text48__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Old value for the row, rounded to 2 decimals; PRET_EA 10.00 with quantity 3 gives 30.00.
        e.Value = Text48.TextFormat.Format(CheckExcelValue(sender, Math.Round(wtbl.PRET_EA * wtbl.CANTITATE, 2)))
    End Sub

    Public Sub Text49__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' New value for the row, rounded to 2 decimals; PRET_EAT_TFT 12.40 with quantity 3 gives
        ' 37.20.
        e.Value = Text49.TextFormat.Format(CheckExcelValue(sender, Math.Round(wtbl.PRET_EAT_TFT * wtbl.CANTITATE, 2)))
    End Sub

    Public Sub Text12__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.PR_DENUMIRE, True)
    End Sub

    Public Sub Text62__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.ID_PROD, True)
    End Sub

    Public Sub Text16__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.P_TVA_E, True) & "%"
    End Sub

    Public Sub Text19__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Each product is rounded before subtracting, so the row difference equals the printed new
        ' value minus the printed old value. With 37.20 and 30.00 the result is 7.20.
        ' DATA1__Rendering feeds exactly this expression into Text41_Sum, keeping the footer total
        ' equal to the sum of these printed row figures.
        e.Value = Text19.TextFormat.Format(CheckExcelValue(sender, Math.Round(wtbl.PRET_EAT_TFT * wtbl.CANTITATE, 2) - Math.Round(wtbl.PRET_EA * wtbl.CANTITATE, 2)))
    End Sub

    Public Sub Text32__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Rounded product of the gap between PRET_EAT_T and PRET_EAT_TFT and the quantity;
        ' PRET_EAT_T 14.88, PRET_EAT_TFT 12.40 and quantity 3 give 7.44.
        e.Value = Text32.TextFormat.Format(CheckExcelValue(sender, Math.Round((wtbl.PRET_EAT_T - wtbl.PRET_EAT_TFT) * wtbl.CANTITATE, 2)))
    End Sub

    Public Sub Text31__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Text32's figure minus Text34's figure, each rounded first. With the example numbers this
        ' is 7.44 - 7.50 = -0.06, so the result can be negative. The same expression feeds
        ' Text42_Sum in DATA1__Rendering.
        e.Value = Text31.TextFormat.Format(CheckExcelValue(sender, Math.Round((wtbl.PRET_EAT_T - wtbl.PRET_EAT_TFT) * wtbl.CANTITATE, 2) - Math.Round((wtbl.PRET_EAT - wtbl.PRET_EA) * wtbl.CANTITATE, 2)))
    End Sub

    Public Sub Text1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL DIFERENTE : "
    End Sub

    Public Sub Text22__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Nume si prenume :"
    End Sub

    Public Sub Text69__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Semnatura :"
    End Sub

    Public Sub Text21__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Contabilitate :"
    End Sub

    Public Sub Text23__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Gestionar :"
    End Sub

    Public Sub Text33__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.GESTIONAR, True)
    End Sub

    Public Sub Text41__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The marker string defers the value in the same way as the page number. The expression
        ' inside it mirrors the row formula of Text19, but the number actually printed comes from
        ' Text41_Sum via Text41_GetValue_End. Any change to the row formula therefore has to be
        ' made both here and in DATA1__Rendering.
        e.Value = "#%#" & "{Sum(DATA1,Math.Round(wtbl.PRET_EAT_TFT*wtbl.CANTITATE,2)-Math.Round(wtbl.PRET_EA*wtbl.CANTITATE,2))}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text41_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        ' Converts the aggregator's result to Decimal and formats it with Text41's TextFormat, so
        ' the total is displayed like the per-row figures only if both components share the same
        ' format.
        Dim ret As String = Text41.TextFormat.Format(CheckExcelValue(sender, CType(StiReport.ChangeType(Text41_Sum.GetValue, GetType(Decimal), True), Decimal)))
        Return ret
    End Function


    Public Sub Text42__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Same deferral as Text41; the printed total comes from Text42_Sum. The expression text
        ' must match the formula passed to CalcItem in DATA1__Rendering, which also matches
        ' Text31's row value.
        e.Value = "#%#" & "{Sum(DATA1,Math.Round((wtbl.PRET_EAT_T-wtbl.PRET_EAT_TFT)*wtbl.CANTITATE,2)-Math.Round((wtbl.PRET_EAT-wtbl.PRET_EA)*wtbl.CANTITATE,2))}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text42_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        ' Reads the accumulated VAT-difference total after the group's rows have all been added,
        ' converting it to Decimal before formatting.
        Dim ret As String = Text42.TextFormat.Format(CheckExcelValue(sender, CType(StiReport.ChangeType(Text42_Sum.GetValue, GetType(Decimal), True), Decimal)))
        Return ret
    End Function


    Public Sub Modificare_preturi_EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Takes the last rendered page and removes it when it holds exactly two components. The
        ' index Count - 1 requires at least one rendered page, or the lookup fails.
        Dim lastPage As Stimulsoft.Report.Components.StiPage = RenderedPages.Items(RenderedPages.Count - 1)
        If lastPage.GetComponents.Count = 2 Then RenderedPages.RemoveAt(RenderedPages.Count - 1)
    End Sub

    Public Sub GroupHeader1__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Resetting here, at the start of each group, makes the totals per document; without the
        ' reset, a footer would carry the sums of all earlier groups.
        Text41_Sum.Init()
        ' Clearing the stored text keeps the previous group's resolved total from showing before
        ' the new getter is attached.
        Text41.TextValue = ""
        Text42_Sum.Init()
        Text42.TextValue = ""
    End Sub

    Public Sub GroupHeader1__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Attaching the end-of-render getters here means the stored "#%#" footer texts are
        ' resolved from the sums only after the whole group has been accumulated.
        Text41.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text41_GetValue_End))
        Text42.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text42_GetValue_End))
    End Sub

    Public Sub DATA1__Rendering(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Called for each data row and adds that row's two differences, using the same rounding as
        ' Text19 and Text31. For example, rows with value differences 7.20 and 1.10 leave
        ' Text41_Sum at 8.30 for the group.
        Text41_Sum.CalcItem(Math.Round(wtbl.PRET_EAT_TFT * wtbl.CANTITATE, 2) - Math.Round(wtbl.PRET_EA * wtbl.CANTITATE, 2))
        Text42_Sum.CalcItem(Math.Round((wtbl.PRET_EAT_T - wtbl.PRET_EAT_TFT) * wtbl.CANTITATE, 2) - Math.Round((wtbl.PRET_EAT - wtbl.PRET_EA) * wtbl.CANTITATE, 2))
    End Sub

    Public Sub Modificare_preturiWordsToEnd__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Installed at the end of rendering, so Text50_GetValue_End runs when TotalPageCount is
        ' final and every page shows the correct "pagina n/total".
        Text50.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text50_GetValue_End))
    End Sub

End Class
