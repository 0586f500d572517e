' Builds a Stimulsoft report that prints transfer vouchers from the rows of wtbl. Rows are grouped
' by document number, so each NR_DOC gets its own header block, item rows and a footer with two
' totals. Each text component takes its content from a GetValue handler: fixed labels for
' headings, company details from the public var_ and vAdresa fields, and item values from wtbl's
' current row. The totals and the page counter are not known when their components first render,
' so their handlers return a deferred placeholder; group and row events then reset, accumulate and
' finally bind the real text. After rendering, a trailing page holding exactly three components is
' dropped.
Imports Microsoft.VisualBasic
Imports System
Imports System.Drawing
Imports System.ComponentModel
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Dictionary
Imports Stimulsoft.Report.Print

Partial Public Class Lista_bon_transfer
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Public report parameters read by the value handlers and by GroupFooter1_AfterPrint. The
    ''' shown code never assigns them, so they must be set before the report renders. In the shown
    ''' handlers, var_densoc, var_cf and vAdresa fill Text46, Text15 and Text75, and var_NewPageGrp
    ''' controls paging between documents.
    ''' </summary>
    Public var_lunaRO As String
    Public var_an As String
    Public var_densoc As String
    Public var_cf As String
    Public var_perioada As String
    Public var_titlu As String
    Public w_dataOra As String
    Public var_NewPageGrp As Integer
    Public var_CNP As String
    Public wGestdest As String
    Public vAdresa As String

    ''' <summary>
    ''' Layout component references. Several handlers format through their own component (for
    ''' example Text37.TextFormat), and the total handlers cast Text13 and Text43 to StiSimpleText,
    ''' so these fields must point at the matching components before any event fires.
    ''' </summary>
    Public Page1 As StiPage
    Public PageHeader1 As StiPageHeaderBand
    Public PageFooter1 As StiPageFooterBand
    Public Text50 As StiText
    Public Text51 As StiText
    Public GroupHeader1 As StiGroupHeaderBand
    Public Text11 As StiText
    Public Text17 As StiText
    Public Text20 As StiText
    Public Text24 As StiText
    Public Text25 As StiText
    Public Text27 As StiText
    Public Text29 As StiText
    Public Text30 As StiText
    Public Text3 As StiText
    Public Text46 As StiText
    Public Text10 As StiText
    Public Text8 As StiText
    Public Text7 As StiText
    Public Text38 As StiText
    Public Text6 As StiText
    Public Text37 As StiText
    Public Text5 As StiText
    Public Text36 As StiText
    Public Text14 As StiText
    Public Text19 As StiText
    Public Text28 As StiText
    Public Text32 As StiText
    Public Text39 As StiText
    Public Text41 As StiText
    Public Text42 As StiText
    Public Text44 As StiText
    Public Text4 As StiText
    Public Text75 As StiText
    Public Text15 As StiText
    Public HorizontalLine15 As StiHorizontalLinePrimitive
    Public StartPointPrimitive18 As StiStartPointPrimitive
    Public EndPointPrimitive16 As StiEndPointPrimitive
    Public StartPointPrimitive27 As StiStartPointPrimitive
    Public EndPointPrimitive17 As StiEndPointPrimitive
    Public StartPointPrimitive28 As StiStartPointPrimitive
    Public EndPointPrimitive18 As StiEndPointPrimitive
    Public StartPointPrimitive37 As StiStartPointPrimitive
    Public EndPointPrimitive20 As StiEndPointPrimitive
    Public StartPointPrimitive45 As StiStartPointPrimitive
    Public EndPointPrimitive21 As StiEndPointPrimitive
    Public StartPointPrimitive47 As StiStartPointPrimitive
    Public EndPointPrimitive23 As StiEndPointPrimitive
    Public StartPointPrimitive49 As StiStartPointPrimitive
    Public EndPointPrimitive25 As StiEndPointPrimitive
    Public StartPointPrimitive50 As StiStartPointPrimitive
    Public EndPointPrimitive26 As StiEndPointPrimitive
    Public HorizontalLine1 As StiHorizontalLinePrimitive
    Public StartPointPrimitive1 As StiStartPointPrimitive
    Public EndPointPrimitive1 As StiEndPointPrimitive
    Public StartPointPrimitive2 As StiStartPointPrimitive
    Public EndPointPrimitive2 As StiEndPointPrimitive
    Public StartPointPrimitive3 As StiStartPointPrimitive
    Public EndPointPrimitive3 As StiEndPointPrimitive
    Public StartPointPrimitive15 As StiStartPointPrimitive
    Public EndPointPrimitive15 As StiEndPointPrimitive
    Public StartPointPrimitive5 As StiStartPointPrimitive
    Public EndPointPrimitive5 As StiEndPointPrimitive
    Public HorizontalLine19 As StiHorizontalLinePrimitive
    Public StartPointPrimitive13 As StiStartPointPrimitive
    Public EndPointPrimitive13 As StiEndPointPrimitive
    Public StartPointPrimitive8 As StiStartPointPrimitive
    Public EndPointPrimitive8 As StiEndPointPrimitive
    Public StartPointPrimitive11 As StiStartPointPrimitive
    Public EndPointPrimitive11 As StiEndPointPrimitive
    Public StartPointPrimitive7 As StiStartPointPrimitive
    Public EndPointPrimitive7 As StiEndPointPrimitive
    Public StartPointPrimitive10 As StiStartPointPrimitive
    Public EndPointPrimitive10 As StiEndPointPrimitive
    Public StartPointPrimitive9 As StiStartPointPrimitive
    Public EndPointPrimitive9 As StiEndPointPrimitive
    Public StartPointPrimitive6 As StiStartPointPrimitive
    Public EndPointPrimitive6 As StiEndPointPrimitive
    Public HorizontalLine9 As StiHorizontalLinePrimitive
    Public HorizontalLine14 As StiHorizontalLinePrimitive
    Public EndPointPrimitive27 As StiEndPointPrimitive
    Public EndPointPrimitive36 As StiEndPointPrimitive
    Public EndPointPrimitive37 As StiEndPointPrimitive
    Public EndPointPrimitive45 As StiEndPointPrimitive
    Public EndPointPrimitive46 As StiEndPointPrimitive
    Public EndPointPrimitive47 As StiEndPointPrimitive
    Public EndPointPrimitive48 As StiEndPointPrimitive
    Public EndPointPrimitive49 As StiEndPointPrimitive
    Public EndPointPrimitive50 As StiEndPointPrimitive
    Public HorizontalLine3 As StiHorizontalLinePrimitive
    Public StartPointPrimitive4 As StiStartPointPrimitive
    Public EndPointPrimitive4 As StiEndPointPrimitive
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
    Public Text9 As StiText
    Public GroupFooter1 As StiGroupFooterBand
    Public Text16 As StiText
    Public Text21 As StiText
    Public Text22 As StiText
    Public Text23 As StiText
    Public Text2 As StiText
    Public Text13 As StiText
    ''' <summary>
    ''' Decimal accumulator behind Text13. It is reset in GroupHeader1__BeginRender, receives one
    ''' rounded PRET_I × CANTITATE value per row in DATA1__Rendering, and is read back in
    ''' Text13_GetValue_End.
    ''' </summary>
    Public Text13_Sum As StiSumDecimalFunctionService
    Public Text40 As StiText
    Public Text43 As StiText
    ''' <summary>
    ''' Same scheme as Text13_Sum, but each row adds the rounded PRET_EAT × CANTITATE and the result
    ''' feeds Text43.
    ''' </summary>
    Public Text43_Sum As StiSumDecimalFunctionService
    Public HorizontalLine17 As StiHorizontalLinePrimitive
    Public HorizontalLine18 As StiHorizontalLinePrimitive
    Public StartPointPrimitive19 As StiStartPointPrimitive
    Public EndPointPrimitive19 As StiEndPointPrimitive
    Public StartPointPrimitive32 As StiStartPointPrimitive
    Public EndPointPrimitive32 As StiEndPointPrimitive
    Public StartPointPrimitive31 As StiStartPointPrimitive
    Public EndPointPrimitive31 As StiEndPointPrimitive
    Public StartPointPrimitive29 As StiStartPointPrimitive
    Public EndPointPrimitive29 As StiEndPointPrimitive
    Public StartPointPrimitive30 As StiStartPointPrimitive
    Public EndPointPrimitive30 As StiEndPointPrimitive
    Public HorizontalLine6 As StiHorizontalLinePrimitive
    Public HorizontalLine2 As StiHorizontalLinePrimitive
    Public VerticalLine1 As StiVerticalLinePrimitive
    Public VerticalLine2 As StiVerticalLinePrimitive
    Public VerticalLine3 As StiVerticalLinePrimitive
    Public VerticalLine5 As StiVerticalLinePrimitive
    Public VerticalLine6 As StiVerticalLinePrimitive
    Public VerticalLine7 As StiVerticalLinePrimitive
    Public VerticalLine8 As StiVerticalLinePrimitive
    Public VerticalLine9 As StiVerticalLinePrimitive
    Public VerticalLine10 As StiVerticalLinePrimitive
    Public VerticalLine11 As StiVerticalLinePrimitive
    Public VerticalLine13 As StiVerticalLinePrimitive
    Public VerticalLine15 As StiVerticalLinePrimitive
    Public VerticalLine29 As StiVerticalLinePrimitive
    Public VerticalLine30 As StiVerticalLinePrimitive
    Public VerticalLine31 As StiVerticalLinePrimitive
    Public VerticalLine32 As StiVerticalLinePrimitive
    Public VerticalLine19 As StiVerticalLinePrimitive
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
    Public VerticalLine16 As StiVerticalLinePrimitive
    Public VerticalLine17 As StiVerticalLinePrimitive
    Public VerticalLine18 As StiVerticalLinePrimitive
    Public VerticalLine20 As StiVerticalLinePrimitive
    Public VerticalLine21 As StiVerticalLinePrimitive
    Public VerticalLine23 As StiVerticalLinePrimitive
    Public VerticalLine25 As StiVerticalLinePrimitive
    Public VerticalLine26 As StiVerticalLinePrimitive
    Public EndPointPrimitive28 As StiEndPointPrimitive
    Public VerticalLinePrimitive1 As StiVerticalLinePrimitive
    Public Page1_Watermark As StiWatermark
    Public Lista_bon_transfer_PrinterSettings As StiPrinterSettings
#Region " StiReport Designer generated code - do not modify"
#End Region
#Region " Report Events"
    ''' <summary>
    ''' The "#%#" prefix with StoreToPrinted keeps this text as a placeholder in the rendered page.
    ''' The total page count only exists once rendering ends, so Text50_GetValue_End replaces the
    ''' placeholder after Lista_bon_transferWordsToEnd__EndRender binds it.
    ''' </summary>
    Public Sub Text50__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#pagina {PageNumber} din {TotalPageCount}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Runs after rendering, when PageNumber and TotalPageCount are final. For example, the second
    ''' of five pages gets "pagina 2 din 5".
    ''' </summary>
    Public Function Text50_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Text50_GetValue_End = "pagina " & Me.ToString(sender, Me.PageNumber, True) & " din " & Me.ToString(sender, Me.TotalPageCount, True)
    End Function

    Public Sub Text51__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "(c)Demo Programs  www.demoprograms.example"
    End Sub

    ''' <summary>
    ''' Group condition: a new group, with its own header block, rows and footer totals, starts
    ''' whenever NR_DOC changes between consecutive rows.
    ''' </summary>
    Public Sub GroupHeader1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        e.Value = Me.wtbl.NR_DOC
    End Sub

    Public Sub Text11__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "NR."
    End Sub

    Public Sub Text17__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "CRT."
    End Sub

    Public Sub Text20__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "DENUMIREA MATERIALELOR"
    End Sub

    Public Sub Text24__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The two CrLf pairs leave an empty line between the two words of the heading. Here & and
        ' + both join strings.
        e.Value = "CANTITATE" & ControlChars.CrLf +
            ControlChars.CrLf + "NECESARA"
    End Sub

    Public Sub Text25__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "COD MATERIAL"
    End Sub

    Public Sub Text27__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "U.M."
    End Sub

    Public Sub Text29__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "PRET" & ControlChars.CrLf + "UNITAR" & ControlChars.CrLf & ""
    End Sub

    Public Sub Text30__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "VALOARE" & ControlChars.CrLf + "fara TVA"
    End Sub

    Public Sub Text3__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "UNITATEA"
    End Sub

    Public Sub Text46__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.var_densoc, True)
    End Sub

    Public Sub Text10__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "BON DE " & ControlChars.CrLf + "PREDARE," & ControlChars.CrLf + "TRANSFER," & ControlChars.CrLf + "RESTITUIRE"
    End Sub

    Public Sub Text8__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "COD PRIMITOR"
    End Sub

    Public Sub Text7__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "COD PREDATOR"
    End Sub

    Public Sub Text38__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.wtbl.ID_GEST, True)
    End Sub

    Public Sub Text6__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "DATA DOCUMENT"
    End Sub

    Public Sub Text37__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' CheckExcelValue is applied to the raw DATA value first, then Text37's own TextFormat
        ' turns it into the printed date text. Changing how the date looks therefore means
        ' changing the component's format, not this handler.
        e.Value = Text37.TextFormat.Format(Me.CheckExcelValue(sender, Me.wtbl.DATA))
    End Sub

    Public Sub Text5__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "NUMAR DOCUMENT"
    End Sub

    Public Sub Text36__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.wtbl.NR_DOC, True)
    End Sub

    Public Sub Text14__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "GESTIUNE:"
    End Sub

    Public Sub Text19__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.wtbl.DEN_GEST, True)
    End Sub

    Public Sub Text28__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "CONT"
    End Sub

    Public Sub Text32__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "(sortiment, marca, profil, dimensiune)"
    End Sub

    Public Sub Text39__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "NR. COMANDA :"
    End Sub

    Public Sub Text41__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Prints the same ID_GEST as Text38, but passed through Text41's TextFormat instead of
        ' plain ToString.
        e.Value = Text41.TextFormat.Format(Me.CheckExcelValue(sender, Me.wtbl.ID_GEST))

    End Sub

    Public Sub Text42__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text42.TextFormat.Format(Me.CheckExcelValue(sender, Me.wtbl.DEN_GEST))
    End Sub

    Public Sub Text44__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Destination code and name are joined with " - " before formatting, so both parts share a
        ' single component and a single format.
        e.Value = Text44.TextFormat.Format(Me.CheckExcelValue(sender, Me.wtbl.ID_GEST_DEST + " - " + Me.wtbl.DEN_GEST_DEST))
    End Sub

    Public Sub Text4__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Pret unitar" & ControlChars.CrLf + "IESIRE" & ControlChars.CrLf + " cu TVA"
    End Sub

    Public Sub Text75__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.vAdresa, True)
    End Sub

    Public Sub Text15__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.var_cf, True)
    End Sub

    Public Sub Text1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Me.Line is the row ordinal within the data band; a period is appended, so the third row
        ' prints "3.".
        e.Value = Me.ToString(sender, Me.Line, True) + "."
    End Sub

    Public Sub Text31__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.wtbl.ID_PROD, True)

    End Sub

    Public Sub Text18__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text18.TextFormat.Format(Me.CheckExcelValue(sender, Me.wtbl.CANTITATE))

    End Sub

    Public Sub Text33__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.wtbl.UM, True)

    End Sub

    Public Sub Text34__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text34.TextFormat.Format(Me.CheckExcelValue(sender, Me.wtbl.PRET_I))

    End Sub

    Public Sub Text35__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The line value is rounded to two decimals before display. DATA1__Rendering adds the same
        ' rounded figure to Text13_Sum, so the group total equals the sum of the printed line
        ' values. For example, 4.333 × 2 = 8.666 prints 8.67 and contributes 8.67.
        e.Value = Text35.TextFormat.Format(Me.CheckExcelValue(sender, System.Math.Round(Me.wtbl.PRET_I * Me.wtbl.CANTITATE, 2)))

    End Sub

    Public Sub Text12__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Each part is trimmed and the two are joined by a single space. When EXPLICATII is blank,
        ' the result keeps one trailing space after the name.
        e.Value = Me.ToString(sender, Me.wtbl.PR_DENUMIRE.ToString.Trim & " " & Me.wtbl.EXPLICATII.ToString.Trim, True)
    End Sub

    Public Sub Text26__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text26.TextFormat.Format(Me.CheckExcelValue(sender, Me.wtbl.CONT_PROD))

    End Sub

    Public Sub Text9__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text9.TextFormat.Format(Me.CheckExcelValue(sender, Me.wtbl.PRET_EAT))
    End Sub

    Public Sub Text16__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "DATA SI SEMNATURA"
    End Sub

    Public Sub Text21__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "VIZA CTC  (propus miscarea)"
    End Sub

    Public Sub Text22__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "PREDATOR"
    End Sub

    Public Sub Text23__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "PRIMITOR"
    End Sub

    Public Sub Text2__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL VALOARE cu TVA:"
    End Sub

    Public Sub Text13__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Deferred placeholder for the group total. The expression text mirrors the computation,
        ' but the printed value comes from Text13_GetValue_End once GroupHeader1__EndRender binds
        ' it.
        e.Value = "#%#{Sum(DATA1,MATH.ROUND(wtbl.PRET_I*wtbl.CANTITATE,2))}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text13_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        ' Reads the accumulated sum, converts it to Decimal with ChangeType, then formats it with
        ' Text13's format. For example, rows worth 37.50 and 8.67 give 46.17.
        Text13_GetValue_End = Text13.TextFormat.Format(CheckExcelValue(sender, CType(Stimulsoft.Report.StiReport.ChangeType(Text13_Sum.GetValue(), GetType(Decimal), True), Decimal)))

    End Function

    Public Sub Text40__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "fara TVA:"
    End Sub

    Public Sub Text43__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Deferred placeholder like Text13's, summing rounded PRET_EAT × CANTITATE.
        ' Text43_GetValue_End supplies the printed value.
        e.Value = "#%#{Sum(DATA1,MATH.ROUND(wtbl.PRET_EAT*wtbl.CANTITATE,2))}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text43_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        ' Converts Text43_Sum's result to Decimal and formats it through Text43's TextFormat, the
        ' same way as Text13_GetValue_End.
        Text43_GetValue_End = Text43.TextFormat.Format(CheckExcelValue(sender, CType(Stimulsoft.Report.StiReport.ChangeType(Text43_Sum.GetValue(), GetType(Decimal), True), Decimal)))

    End Function

    Public Sub GroupFooter1_AfterPrint(ByVal sender As Object, ByVal e As System.EventArgs)
        ' With var_NewPageGrp = 1, a page break follows every group footer, so each document
        ' starts on a fresh page. Any other value lets the next document continue on the same
        ' page.
        If Me.var_NewPageGrp = 1 Then
            Me.Engine.NewPage()
        End If
    End Sub

    Public Sub Lista_bon_transfer_EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Looks only at the last rendered page. A break forced after the final group footer can
        ' leave a trailing page behind.
        Dim Page As StiPage = CType(Me.RenderedPages.Items(Me.RenderedPages.Count - 1), StiPage)
        ' A last page holding exactly three components is treated as carrying no document content
        ' and is removed. Pages with any other count are kept.
        If (Page.GetComponents().Count = 3) Then
            Me.RenderedPages.RemoveAt(Me.RenderedPages.Count - 1)
        End If

    End Sub

    Public Sub GroupHeader1__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Each new document group resets both accumulators and blanks both total texts. Without
        ' this, a group's totals would carry over the amounts of every earlier document.
        Text13_Sum.Init()
        CType(Text13, StiSimpleText).TextValue = ""
        Text43_Sum.Init()
        CType(Text43, StiSimpleText).TextValue = ""

    End Sub

    Public Sub GroupHeader1__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Runs once the group has finished, after all its rows have been added to the sums. The
        ' totals' deferred text is bound here so they show this group's sums rather than the value
        ' at the group's start.
        CType(Text13, StiSimpleText).SetText(AddressOf Text13_GetValue_End)
        CType(Text43, StiSimpleText).SetText(AddressOf Text43_GetValue_End)
    End Sub
    Public Sub DATA1__Rendering(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Called once per rendered row. Each product is rounded to two decimals before it is
        ' added, which matches the per-row rounding in Text35 and keeps the total consistent with
        ' the printed lines.
        Text13_Sum.CalcItem(System.Math.Round(Me.wtbl.PRET_I * Me.wtbl.CANTITATE, 2))
        Text43_Sum.CalcItem(System.Math.Round(Me.wtbl.PRET_EAT * Me.wtbl.CANTITATE, 2))

    End Sub

    Public Sub Lista_bon_transferWordsToEnd__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Binds the page counter at the end of the whole report, when TotalPageCount is final, so
        ' every page's Text50 placeholder resolves to the real count.
        CType(Text50, StiSimpleText).SetText(AddressOf Text50_GetValue_End)
    End Sub
#End Region

    ''' <summary>
    ''' Typed data source whose current row every item and header handler reads. It must be
    ''' registered and filled before rendering, since each handler dereferences it directly.
    ''' </summary>
    Public wtbl As wtblDataSource
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

End Class
