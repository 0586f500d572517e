' Supplies the values for a Stimulsoft report built from the wtbl data source, with one event
' handler per text component. Rows are grouped by wtbl.NR_DOC, and each group header shows that
' document's fields alongside report-level variables. The data band prints one line per row with a
' rounded line value, and the group footer prints the sum of those values. Two values cannot be
' known when first rendered: the group total and the "page N/M" footer. Each is rendered as a
' placeholder and filled in by a delegate that an EndRender handler attaches. After rendering
' finishes, Report_EndRender may delete a nearly empty last page.
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Components


Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Values set on the report object from outside. Among the handlers here, var_densoc feeds
    ''' Text46, val_lblDenLuc feeds Text4, var_cf feeds Text15 and vAdresa feeds Text75.
    ''' </summary>
    Public var_lunaRO As String
    Public var_an As String
    Public var_densoc As String
    Public var_cf As String
    Public var_perioada As String
    Public var_titlu As String
    Public w_dataOra As String
    Public val_lblDenLuc As String
    Public var_CNP As String
    Public vAdresa As String
    ''' <summary>
    ''' Component fields that the handlers reach through Me, such as Me.Text37.TextFormat and
    ''' Me.Text13_Sum. They must be created before rendering starts, or those handlers throw a null
    ''' reference.
    ''' </summary>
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
    Public Text25 As Stimulsoft.Report.Components.StiText
    Public Text27 As Stimulsoft.Report.Components.StiText
    Public Text29 As Stimulsoft.Report.Components.StiText
    Public Text30 As Stimulsoft.Report.Components.StiText
    Public Text3 As Stimulsoft.Report.Components.StiText
    Public Text46 As Stimulsoft.Report.Components.StiText
    Public Text4 As Stimulsoft.Report.Components.StiText
    Public Text10 As Stimulsoft.Report.Components.StiText
    Public Text8 As Stimulsoft.Report.Components.StiText
    Public Text7 As Stimulsoft.Report.Components.StiText
    Public Text38 As Stimulsoft.Report.Components.StiText
    Public Text6 As Stimulsoft.Report.Components.StiText
    Public Text37 As Stimulsoft.Report.Components.StiText
    Public Text5 As Stimulsoft.Report.Components.StiText
    Public Text36 As Stimulsoft.Report.Components.StiText
    Public Text14 As Stimulsoft.Report.Components.StiText
    Public Text19 As Stimulsoft.Report.Components.StiText
    Public Text28 As Stimulsoft.Report.Components.StiText
    Public Text32 As Stimulsoft.Report.Components.StiText
    Public Text39 As Stimulsoft.Report.Components.StiText
    Public Text9 As Stimulsoft.Report.Components.StiText
    Public Text40 As Stimulsoft.Report.Components.StiText
    Public Text41 As Stimulsoft.Report.Components.StiText
    Public Text43 As Stimulsoft.Report.Components.StiText
    Public Text44 As Stimulsoft.Report.Components.StiText
    Public Text15 As Stimulsoft.Report.Components.StiText
    Public Text75 As Stimulsoft.Report.Components.StiText
    Public HorizontalLine15 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive18 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive16 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive27 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive17 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive28 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive18 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive37 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive20 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive45 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive21 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive47 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive23 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive49 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive25 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive50 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive26 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLine1 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive1 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive1 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive2 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive2 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive3 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive3 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive15 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive15 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive12 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive12 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive5 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive5 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLine19 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive14 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive14 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive13 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive13 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive8 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive8 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive11 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive11 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive7 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive7 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive10 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive10 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive9 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive9 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive6 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive6 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLine9 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLine14 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public EndPointPrimitive27 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive36 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive37 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive45 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive46 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive47 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive48 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive49 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive50 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLine3 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public Data1 As Stimulsoft.Report.Components.StiDataBand
    Public Text18 As Stimulsoft.Report.Components.StiText
    Public Text33 As Stimulsoft.Report.Components.StiText
    Public Text34 As Stimulsoft.Report.Components.StiText
    Public Text35 As Stimulsoft.Report.Components.StiText
    Public Text12 As Stimulsoft.Report.Components.StiText
    Public Text26 As Stimulsoft.Report.Components.StiText
    Public Text1 As Stimulsoft.Report.Components.StiText
    Public Text31 As Stimulsoft.Report.Components.StiText
    Public Text42 As Stimulsoft.Report.Components.StiText
    Public StartPointPrimitive4 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive4 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive33 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive22 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public GroupFooter1 As Stimulsoft.Report.Components.StiGroupFooterBand
    Public Text16 As Stimulsoft.Report.Components.StiText
    Public Text21 As Stimulsoft.Report.Components.StiText
    Public Text22 As Stimulsoft.Report.Components.StiText
    Public Text23 As Stimulsoft.Report.Components.StiText
    Public Text2 As Stimulsoft.Report.Components.StiText
    Public Text13 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Running Decimal aggregator behind the group total in Text13. GroupHeader1__BeginRender
    ''' resets it, DATA1__Rendering adds to it for every detail row, and Text13_GetValue_End reads
    ''' it.
    ''' </summary>
    Public Text13_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public HorizontalLine17 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLine18 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive19 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive19 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive32 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive32 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive31 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive31 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive29 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive29 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive30 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive30 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLine6 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLine2 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public VerticalLine1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine3 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine5 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine6 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine7 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine8 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine9 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine10 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine11 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine12 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine13 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine14 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine15 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine29 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine30 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine31 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine32 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine19 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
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
    Public VerticalLine25 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine26 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public EndPointPrimitive28 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public VerticalLinePrimitive15 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public Page1_Watermark As Stimulsoft.Report.Components.StiWatermark
    Public Report_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings
    ''' <summary>
    ''' Current row of the report's data source. Each handler reading wtbl.* sees whichever row the
    ''' engine has positioned for the band being rendered, so header fields show the values of the
    ''' group's current row.
    ''' </summary>
    Public wtbl As Report.wtblDataSource

    ''' <summary>
    ''' InitializeComponent has to run before any render, because every handler below dereferences
    ''' component fields it is expected to populate.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The "#%#" prefix plus StoreToPrinted keeps this expression as a placeholder in the printed
    ''' text. TotalPageCount is not final until all pages exist, so the real text comes later from
    ''' Text50_GetValue_End.
    ''' </summary>
    Public Sub Text50__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ("#%#pagina {PageNumber}/{TotalPageCount}")
        e.StoreToPrinted = (True)
    End Sub
    ''' <summary>
    ''' Builds the final footer text from the completed page counts, for example page 3 of 7 gives
    ''' "pagina 3/7". It runs only after ReportWordsToEnd__EndRender has attached it to Text50.
    ''' </summary>
    Public Function Text50_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
        Return ((("pagina " & Me.ToString(sender, PageNumber, True)) & "/") & _
            Me.ToString(sender, TotalPageCount, True))
    End Function
    Public Sub Text51__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ("(c)Example Vendor  www.vendor.example")
    End Sub
    ''' <summary>
    ''' Group condition. A new group, and therefore a new group header and footer, starts whenever
    ''' wtbl.NR_DOC changes between consecutive rows. Rows for one document must arrive
    ''' contiguously, or that document splits into several groups.
    ''' </summary>
    Public Sub GroupHeader1__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiValueEventArgs)
        e.Value = (wtbl.NR_DOC)
    End Sub
    ''' <summary>
    ''' Fixed column and header captions. These handlers return constant strings and read no data.
    ''' </summary>
    Public Sub Text11__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ("NR.")
    End Sub
    Public Sub Text17__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ("CRT.")
    End Sub
    Public Sub Text20__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ("DENUMIREA MATERIALELOR")
    End Sub
    Public Sub Text24__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' ControlChars.CrLf splits the caption over two lines inside one text box. The same
        ' applies to Text29.
        e.Value = ("CANTITATE" & ControlChars.CrLf & "ELIBERATA")
    End Sub
    Public Sub Text25__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ("COD MATERIAL")
    End Sub
    Public Sub Text27__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ("U.M.")
    End Sub
    Public Sub Text29__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ("PRET" & ControlChars.CrLf & "UNITAR")
    End Sub
    Public Sub Text30__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ("VALOARE")
    End Sub
    Public Sub Text3__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ("UNITATEA")
    End Sub
    ''' <summary>
    ''' Same value on every group header, because it comes from a report variable and not from the
    ''' current row.
    ''' </summary>
    Public Sub Text46__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = (Me.ToString(sender, var_densoc, True))
    End Sub
    ''' <summary>
    ''' Appends a colon to the label held in val_lblDenLuc. An empty variable prints just ":".
    ''' </summary>
    Public Sub Text4__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ((Me.ToString(sender, val_lblDenLuc, True) & ":"))
    End Sub
    Public Sub Text10__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ("BON DE CONSUM")
    End Sub
    Public Sub Text8__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ("COD PRIMITOR")
    End Sub
    Public Sub Text7__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ("COD PREDATOR")
    End Sub
    ''' <summary>
    ''' Passed as a plain string through ToString, with no TextFormat applied, unlike the date and
    ''' numeric fields below.
    ''' </summary>
    Public Sub Text38__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = (Me.ToString(sender, wtbl.ID_GEST, True))
    End Sub
    Public Sub Text6__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ("DATA DOCUMENT")
    End Sub
    ''' <summary>
    ''' Goes through CheckExcelValue and then Text37's own TextFormat, so the date's display pattern
    ''' is set on the component, not here.
    ''' </summary>
    Public Sub Text37__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = (Me.Text37.TextFormat.Format(Me.CheckExcelValue(sender, wtbl.DATA)))
    End Sub
    Public Sub Text5__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ("NUMAR DOCUMENT")
    End Sub
    ''' <summary>
    ''' The same NR_DOC that drives the group condition, so it is constant within one group.
    ''' </summary>
    Public Sub Text36__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = (Me.ToString(sender, wtbl.NR_DOC, True))
    End Sub
    Public Sub Text14__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ("GESTIUNE:")
    End Sub
    ''' <summary>
    ''' Read from the current row inside the group header. Every row of a document is assumed to
    ''' share this value.
    ''' </summary>
    Public Sub Text19__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = (Me.ToString(sender, wtbl.DEN_GEST, True))
    End Sub
    Public Sub Text28__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ("CONT")
    End Sub
    Public Sub Text32__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ("(sortiment, marca, profil, dimensiune)")
    End Sub
    Public Sub Text39__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ("(COLECTIV)")
    End Sub
    ''' <summary>
    ''' Text9 and Text40 print DEN_CONSUM and ID_CONSUM from the current row, each formatted by its
    ''' own component's TextFormat.
    ''' </summary>
    Public Sub Text9__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = (Me.Text9.TextFormat.Format(Me.CheckExcelValue(sender, wtbl.DEN_CONSUM)))
    End Sub
    Public Sub Text40__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = (Me.Text40.TextFormat.Format(Me.CheckExcelValue(sender, wtbl.ID_CONSUM)))
    End Sub
    Public Sub Text41__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ("MATERIAL")
    End Sub
    Public Sub Text43__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ("CONT")
    End Sub
    Public Sub Text44__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ("CHELT.")
    End Sub
    ''' <summary>
    ''' Shown from a report variable, so it is the same for every document.
    ''' </summary>
    Public Sub Text15__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = (Me.ToString(sender, var_cf, True))
    End Sub
    ''' <summary>
    ''' Reads vAdresa, the only variable here without the var_ prefix.
    ''' </summary>
    Public Sub Text75__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = (Me.ToString(sender, vAdresa, True))
    End Sub

    ''' <summary>
    ''' Detail band fields start here. Each runs once per wtbl row, formatted by its component's
    ''' TextFormat after CheckExcelValue.
    ''' </summary>
    Public Sub Text18__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = (Me.Text18.TextFormat.Format(Me.CheckExcelValue(sender, wtbl.CANTITATE)))
    End Sub
    Public Sub Text33__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = (Me.ToString(sender, wtbl.UM, True))
    End Sub
    ''' <summary>
    ''' Text34 prints PRET_I unrounded, while Text35 prints the product rounded to two places, so
    ''' the two columns can carry different precision.
    ''' </summary>
    Public Sub Text34__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = (Me.Text34.TextFormat.Format(Me.CheckExcelValue(sender, wtbl.PRET_I)))
    End Sub
    ''' <summary>
    ''' Line value is PRET_I times CANTITATE, rounded to 2 decimals before formatting. For example,
    ''' 4 × 1.2345 = 4.938 prints as 4.94. DATA1__Rendering and the Text13 placeholder use the same
    ''' expression, so the printed lines and the total agree.
    ''' </summary>
    Public Sub Text35__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = (Me.Text35.TextFormat.Format(Me.CheckExcelValue(sender, System.Math.Round(wtbl.PRET_I * wtbl.CANTITATE, 2))))
    End Sub
    ''' <summary>
    ''' Joins the trimmed PR_DENUMIRE and EXPLICATII with one space. When EXPLICATII trims to empty,
    ''' the result ends with that space.
    ''' </summary>
    Public Sub Text12__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = (Me.ToString(sender, wtbl.PR_DENUMIRE.ToString().Trim() & " " & wtbl.EXPLICATII.ToString().Trim(), True))
    End Sub
    ''' <summary>
    ''' Text26 shows CONT_PROD and Text42 shows CONT_2, each through its own component format.
    ''' </summary>
    Public Sub Text26__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = (Me.Text26.TextFormat.Format(Me.CheckExcelValue(sender, wtbl.CONT_PROD)))
    End Sub
    ''' <summary>
    ''' Line is the data band's running line number. The handler appends a period, giving "1.", "2."
    ''' and so on.
    ''' </summary>
    Public Sub Text1__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ((Me.ToString(sender, Line, True) & "."))
    End Sub
    ''' <summary>
    ''' Passed through ToString without a TextFormat, so ID_PROD appears as the raw string.
    ''' </summary>
    Public Sub Text31__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = (Me.ToString(sender, wtbl.ID_PROD, True))
    End Sub
    Public Sub Text42__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = (Me.Text42.TextFormat.Format(Me.CheckExcelValue(sender, wtbl.CONT_2)))
    End Sub
    ''' <summary>
    ''' Fixed captions for the group footer's signature area. These handlers read no data.
    ''' </summary>
    Public Sub Text16__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ("DATA SI SEMNATURA")
    End Sub
    Public Sub Text21__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ("SEF COMPARTIMENT")
    End Sub
    Public Sub Text22__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ("GESTIONAR")
    End Sub
    Public Sub Text23__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ("PRIMITOR")
    End Sub
    ''' <summary>
    ''' Caption printed beside the Text13 total in the group footer.
    ''' </summary>
    Public Sub Text2__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ("TOTAL VALOARE")
    End Sub
    ''' <summary>
    ''' Placeholder for the group total. StoreToPrinted keeps the text so it can be swapped later,
    ''' because the sum is incomplete when the header is laid out. The expression shown matches the
    ''' per-row calculation in DATA1__Rendering.
    ''' </summary>
    Public Sub Text13__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ("#%#{Sum(DATA1,MATH.ROUND(wtbl.PRET_I*wtbl.CANTITATE,2))}")
        e.StoreToPrinted = (True)
    End Sub
    ''' <summary>
    ''' Reads the finished aggregate, converts it to Decimal with StiReport.ChangeType and formats
    ''' it through Text13's TextFormat. Rows of 0.333 × 1 three times each add 0.33, so the total
    ''' prints 0.99 and not the 1.00 an unrounded sum would give.
    ''' </summary>
    Public Function Text13_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
        Return (Me.Text13.TextFormat.Format(Me.CheckExcelValue(sender, CDec(StiReport.ChangeType(Me.Text13_Sum.GetValue(), GetType(Decimal), True)))))
    End Function
    ''' <summary>
    ''' Runs once after all pages are rendered. It only ever inspects the last page, and at most one
    ''' page is removed.
    ''' </summary>
    Public Sub Report_EndRender(sender As Object, e As System.EventArgs)
        ' Assumes at least one rendered page exists, since the index is Count - 1.
        Dim vC As StiPage = Me.RenderedPages.Items(Me.RenderedPages.Count - 1)

        ' A last page holding fewer than three components is treated as carrying only page-level
        ' bands, such as a header and footer, with no real content.
        If (vC.GetComponents.Count < 3) Then

            ' After this removal, TotalPageCount and the "page N/M" text already written on
            ' earlier pages are not recomputed by this handler.
            Me.RenderedPages.RemoveAt(Me.RenderedPages.Count - 1)

        End If
    End Sub
    ''' <summary>
    ''' Runs at the start of each group. Resetting here keeps the previous document's rows out of
    ''' the next document's total.
    ''' </summary>
    Public Sub GroupHeader1__BeginRender(sender As Object, e As System.EventArgs)
        ' Without this Init, Text13_Sum would keep accumulating across every NR_DOC group.
        Me.Text13_Sum.Init()
        ' Clears any text left from the previous group before the new total is computed.
        Me.Text13.TextValue = ("")
    End Sub
    ''' <summary>
    ''' Attaches the delegate that produces Text13's final text from the now complete Text13_Sum.
    ''' The order is reset at BeginRender, accumulate per row, then read after the group ends.
    ''' </summary>
    Public Sub GroupHeader1__EndRender(sender As Object, e As System.EventArgs)
        Me.Text13.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Me.Text13_GetValue_End))
    End Sub
    ''' <summary>
    ''' Adds each row's rounded line value, using the same expression as Text35, so the total equals
    ''' the sum of the printed line values.
    ''' </summary>
    Public Sub DATA1__Rendering(sender As Object, e As System.EventArgs)
        Me.Text13_Sum.CalcItem(System.Math.Round(wtbl.PRET_I * wtbl.CANTITATE, 2))
    End Sub

    ''' <summary>
    ''' Runs once rendering has reached its end and TotalPageCount is known. It replaces the Text50
    ''' placeholder with the delegate that formats the page counts.
    ''' </summary>
    Public Sub ReportWordsToEnd__EndRender(sender As Object, e As System.EventArgs)
        Me.Text50.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Me.Text50_GetValue_End))
    End Sub
End Class
