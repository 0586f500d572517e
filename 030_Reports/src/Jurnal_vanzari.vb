' Supplies the texts for a Stimulsoft report laid out as a sales journal: a title band with
' company details, a page header of column captions, grouped data bands with decimal sums, a
' summary band and a page footer with a page counter. The report engine calls each TextN__GetValue
' handler when it renders the component of the same name, and the handler writes the text into
' e.Value. Company and period details come in through public fields such as var_densoc, var_PER
' and var_cf, which the handlers read only at render time, so they must be set after construction
' and before rendering. WPART switches three header captions together between two wordings. The
' page counter is filled in two steps: a placeholder while pages render, then Text50_GetValue_End
' once the page total is known.
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Partial Public Class Jurnal_vanzari
    Inherits Stimulsoft.Report.StiReport
    ''' <summary>
    ''' Public inputs that the GetValue handlers below read at render time, not when the report is
    ''' constructed, so a value assigned any time before rendering is picked up. String fields that
    ''' are never assigned stay Nothing and Decimal and Integer fields stay 0, because these are the
    ''' language defaults for fields.
    ''' </summary>
    Public var_lunaRO As String
    Public var_an As String
    Public var_densoc As String
    Public var_PER As String
    Public var_titlu As String
    Public var_cf As String
    ''' <summary>
    ''' Decimal fields start at 0; the shown handlers do not read them, so any totals they carry
    ''' come from whoever sets them.
    ''' </summary>
    Public wTotNeexB As Decimal
    Public wTotNeexT As Decimal
    Public w_dataOra As String
    Public wTotB1 As Decimal
    Public wTotB2 As Decimal
    Public wTotT1 As Decimal
    Public wTotT2 As Decimal
    Public wSemnat1 As String
    Public wSemnat2 As String
    Public wSemnat3 As String
    Public wBlWh As Integer
    ''' <summary>
    ''' vRegCom, vCapital and vAdresa are printed as they are, with no label, by Text5, Text132 and
    ''' Text131 in the title band.
    ''' </summary>
    Public vRegCom As String
    Public vCapital As String
    Public vAdresa As String
    ''' <summary>
    ''' Compared against the exact text "POGAS" by Text29, Text28 and Text77; any other value,
    ''' including Nothing (which VB string comparison treats as an empty string), selects the second
    ''' caption in each of the three.
    ''' </summary>
    Public WPART As String

    ''' <summary>
    ''' InitializeComponent builds the report's bands and components and links them to the handlers
    ''' in this class, so it must run before any rendering; a report object created without this
    ''' constructor would have no layout.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Prints var_densoc through the report's ToString helper, passing the sending component so
    ''' that helper can apply that component's settings.
    ''' </summary>
    Public Sub Text46__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_densoc, true)
    End Sub

    ''' <summary>
    ''' The period is not part of this caption; Text102 prints var_PER as a separate component, so
    ''' the two pieces are joined only by where they sit on the page.
    ''' </summary>
    Public Sub Text1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Jurnal de vanzari perioada "
    End Sub

    ''' <summary>
    ''' Receives var_PER exactly as given, so the caller decides how the period is worded, for
    ''' example a month and a year.
    ''' </summary>
    Public Sub Text102__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_PER, true)
    End Sub

    ''' <summary>
    ''' w_dataOra is printed as a ready-made string; no date formatting happens here, so its layout
    ''' is whatever the caller put in it.
    ''' </summary>
    Public Sub Text3__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, w_dataOra, true)
    End Sub

    ''' <summary>
    ''' The label is added here and not in the stored value, so var_cf should hold only the code; a
    ''' value that already contains the label would print it twice.
    ''' </summary>
    Public Sub Text4__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cod fiscal : " + ToString(sender, var_cf, true)
    End Sub

    Public Sub Text5__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vRegCom, true)
    End Sub

    Public Sub Text131__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vAdresa, true)
    End Sub

    Public Sub Text132__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vCapital, true)
    End Sub

    ''' <summary>
    ''' The "#%#" prefix marks the text as still to be resolved, and StoreToPrinted keeps the
    ''' component in the rendered pages. The final text is written later by Text50_GetValue_End,
    ''' since the total page count is not known until every page has been rendered.
    ''' </summary>
    Public Sub Text50__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#pagina {PageNumber}/{TotalPageCount}"
        e.StoreToPrinted = true
    End Sub
    ''' <summary>
    ''' Builds the final page-counter text from the report's PageNumber and TotalPageCount. On the
    ''' third page of a 12-page report it returns "pagina 3/12", which replaces the "#%#"
    ''' placeholder set by Text50__GetValue.
    ''' </summary>
    Public Function Text50_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        dim resultValue as String = "pagina " + ToString(sender, PageNumber, true) + "/" + ToString(sender, TotalPageCount, true)
        Return resultValue
    End Function

    ''' <summary>
    ''' A fixed credit line in the page footer; no field feeds it, so it prints the same on every
    ''' page.
    ''' </summary>
    Public Sub Text51__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "(c) Contoso Ltd www.contoso.example"
    End Sub

    ''' <summary>
    ''' Page-header captions from here to Text24 are mostly constants. Captions broken with ChrW(13)
    ''' + ChrW(10) stack one word or phrase per line so that a long heading fits a narrow column.
    ''' </summary>
    Public Sub Text2__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Livrari/prestari taxabile"
    End Sub

    ''' <summary>
    ''' Text14 and Text22 return the same two-line caption, and Text45 and Text24 both return "TVA",
    ''' but each belongs to its own component, so changing one does not change its twin.
    ''' </summary>
    Public Sub Text14__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Baza de" + ChrW(13) + ChrW(10) + "impoz."
    End Sub

    Public Sub Text29__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' IIf evaluates both branches and returns Object; both are string constants here, so the
        ' result is always one of the two texts. Together with Text28 and Text77, this caption
        ' changes whenever WPART equals "POGAS".
        e.Value = ToString(sender, IIF(WPART = "POGAS", "Baza", "Cu drept de deduc."), true)
    End Sub

    Public Sub Text31__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Six lines separated by CR LF. The trailing spaces inside some pieces stay at line ends
        ' and do not affect the wrapping, which is set by the explicit breaks.
        e.Value = "Baza " + ChrW(13) + ChrW(10) + "impozitare" + ChrW(13) + ChrW(10) + "operatiuni " + ChrW(13) + ChrW(10) + "supuse" + ChrW(13) + ChrW(10) + "taxarii " + ChrW(13) + ChrW(10) + "inverse"
    End Sub

    ''' <summary>
    ''' The numeric captions ("6", "7", "10", "9", "12" and so on) are not in increasing order in
    ''' this file. A column's place on the page comes from the layout of its component, not from the
    ''' order of these handlers, so renumbering has to follow the layout.
    ''' </summary>
    Public Sub Text36__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "6"
    End Sub

    Public Sub Text38__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Total " + ChrW(13) + ChrW(10) + "cu " + ChrW(13) + ChrW(10) + "TVA"
    End Sub

    Public Sub Text61__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "7"
    End Sub

    Public Sub Text62__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "10"
    End Sub

    Public Sub Text64__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Operatiuni " + ChrW(13) + ChrW(10) + "supuse " + ChrW(13) + ChrW(10) + "reg." + ChrW(13) + ChrW(10) + "speciale " + ChrW(13) + ChrW(10) + "de TVA"
    End Sub

    Public Sub Text66__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "9"
    End Sub

    Public Sub Text70__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "12"
    End Sub

    ''' <summary>
    ''' Chooses between the two wordings on the same WPART test as Text29 and Text77; with WPART =
    ''' "POGAS" it returns the first string, otherwise the second.
    ''' </summary>
    Public Sub Text28__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIF(WPART = "POGAS", "Achizitii intra-comunitare furnizori", "Prestari intraco-munitare de servicii"), true)
    End Sub

    Public Sub Text74__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Livrari/prestari scutite"
    End Sub

    Public Sub Text75__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "19"
    End Sub

    ''' <summary>
    ''' The leading CR LF leaves the first line of the cell blank, so the WPART-dependent wording
    ''' always sits on the second line, for example an empty line followed by "Tva" when WPART is
    ''' "POGAS".
    ''' </summary>
    Public Sub Text77__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ChrW(13) + ChrW(10) + ToString(sender, IIF(WPART = "POGAS", "Tva", "Fara drept de deducere"), true)
    End Sub

    Public Sub Text79__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "18"
    End Sub

    Public Sub Text80__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "20"
    End Sub

    ''' <summary>
    ''' Six stacked lines built from seven pieces and CR LF pairs; removing a ChrW(13) + ChrW(10)
    ''' pair joins two lines and may widen the caption past its column.
    ''' </summary>
    Public Sub Text82__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Livrari/" + ChrW(13) + ChrW(10) + "prestari " + ChrW(13) + ChrW(10) + "scutite " + ChrW(13) + ChrW(10) + "fara " + ChrW(13) + ChrW(10) + "drept de " + ChrW(13) + ChrW(10) + "deducere"
    End Sub

    ''' <summary>
    ''' The parentheses span three lines ("(altele", "decat prest.", " de serv.)"), so each piece
    ''' must keep its break or the bracketed phrase splits at a different point.
    ''' </summary>
    Public Sub Text83__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Operatiuni " + ChrW(13) + ChrW(10) + "neimpoz. " + ChrW(13) + ChrW(10) + "in Romania" + ChrW(13) + ChrW(10) + "(altele " + ChrW(13) + ChrW(10) + "decat prest. " + ChrW(13) + ChrW(10) + "intracom." + ChrW(13) + ChrW(10) + " de serv.)"
    End Sub

    Public Sub Text89__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Exporturi " + ChrW(13) + ChrW(10) + "si alte liv. " + ChrW(13) + ChrW(10) + "de bunuri" + ChrW(13) + ChrW(10) + "si prest de " + ChrW(13) + ChrW(10) + "serv scut." + ChrW(13) + ChrW(10) + "cu dr." + ChrW(13) + ChrW(10) + "de deduc."
    End Sub

    Public Sub Text93__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "23"
    End Sub

    Public Sub Text94__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "24"
    End Sub

    Public Sub Text95__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "25"
    End Sub

    Public Sub Text45__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TVA"
    End Sub

    Public Sub Text16__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "14"
    End Sub

    Public Sub Text17__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "16"
    End Sub

    ''' <summary>
    ''' Two-line caption; like the other constants here, it depends on no field and stays the same
    ''' on every page.
    ''' </summary>
    Public Sub Text18__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Operatiuni" + ChrW(13) + ChrW(10) + "exigibile"
    End Sub

    Public Sub Text19__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "15"
    End Sub

    Public Sub Text22__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Baza de" + ChrW(13) + ChrW(10) + "impoz."
    End Sub

    Public Sub Text24__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TVA"
    End Sub


    ''' <summary>
    ''' Component references for the layout. The handlers above pair with these fields by name
    ''' (Text46__GetValue with Text46, and so on); renaming a component without renaming its handler
    ''' breaks the pairing.
    ''' </summary>
    Public Page1 As Stimulsoft.Report.Components.StiPage
    ''' <summary>
    ''' Title band holding Text46, Text1, Text102, Text3, Text4, Text5, Text131 and Text132, which
    ''' show the company and period fields.
    ''' </summary>
    Public ReportTitle1 As Stimulsoft.Report.Components.StiReportTitleBand
    Public Text46 As Stimulsoft.Report.Components.StiText
    Public Text1 As Stimulsoft.Report.Components.StiText
    Public Text102 As Stimulsoft.Report.Components.StiText
    Public Text3 As Stimulsoft.Report.Components.StiText
    Public Text4 As Stimulsoft.Report.Components.StiText
    Public Text5 As Stimulsoft.Report.Components.StiText
    Public Text131 As Stimulsoft.Report.Components.StiText
    Public Text132 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' The footer holds the two-step page counter Text50 and the fixed line Text51.
    ''' </summary>
    Public PageFooter1 As Stimulsoft.Report.Components.StiPageFooterBand
    Public Text50 As Stimulsoft.Report.Components.StiText
    Public Text51 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Page-header band whose texts are the captions and column numbers returned by the handlers
    ''' from Text2 to Text24; it repeats on each page.
    ''' </summary>
    Public PageHeader1 As Stimulsoft.Report.Components.StiPageHeaderBand
    Public Text2 As Stimulsoft.Report.Components.StiText
    Public Text14 As Stimulsoft.Report.Components.StiText
    Public Text29 As Stimulsoft.Report.Components.StiText
    Public Text31 As Stimulsoft.Report.Components.StiText
    Public Text36 As Stimulsoft.Report.Components.StiText
    Public Text38 As Stimulsoft.Report.Components.StiText
    Public Text61 As Stimulsoft.Report.Components.StiText
    Public Text62 As Stimulsoft.Report.Components.StiText
    Public Text64 As Stimulsoft.Report.Components.StiText
    Public Text66 As Stimulsoft.Report.Components.StiText
    Public Text70 As Stimulsoft.Report.Components.StiText
    Public Text28 As Stimulsoft.Report.Components.StiText
    Public Text74 As Stimulsoft.Report.Components.StiText
    Public Text75 As Stimulsoft.Report.Components.StiText
    Public Text77 As Stimulsoft.Report.Components.StiText
    Public Text79 As Stimulsoft.Report.Components.StiText
    Public Text80 As Stimulsoft.Report.Components.StiText
    Public Text82 As Stimulsoft.Report.Components.StiText
    Public Text83 As Stimulsoft.Report.Components.StiText
    Public Text89 As Stimulsoft.Report.Components.StiText
    Public Text93 As Stimulsoft.Report.Components.StiText
    Public Text94 As Stimulsoft.Report.Components.StiText
    Public Text95 As Stimulsoft.Report.Components.StiText
    Public Text45 As Stimulsoft.Report.Components.StiText
    Public Text16 As Stimulsoft.Report.Components.StiText
    Public Text17 As Stimulsoft.Report.Components.StiText
    Public Text18 As Stimulsoft.Report.Components.StiText
    Public Text19 As Stimulsoft.Report.Components.StiText
    Public Text22 As Stimulsoft.Report.Components.StiText
    Public Text24 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Text components from here on have no GetValue handler in this class, so their content does
    ''' not come from code in this file.
    ''' </summary>
    Public Text26 As Stimulsoft.Report.Components.StiText
    Public Text37 As Stimulsoft.Report.Components.StiText
    Public Text39 As Stimulsoft.Report.Components.StiText
    Public Text40 As Stimulsoft.Report.Components.StiText
    Public Text21 As Stimulsoft.Report.Components.StiText
    Public Text25 As Stimulsoft.Report.Components.StiText
    Public Text34 As Stimulsoft.Report.Components.StiText
    Public Text12 As Stimulsoft.Report.Components.StiText
    Public Text47 As Stimulsoft.Report.Components.StiText
    Public Text23 As Stimulsoft.Report.Components.StiText
    Public Text41 As Stimulsoft.Report.Components.StiText
    Public Text42 As Stimulsoft.Report.Components.StiText
    Public Text13 As Stimulsoft.Report.Components.StiText
    Public Text55 As Stimulsoft.Report.Components.StiText
    Public Text88 As Stimulsoft.Report.Components.StiText
    Public Text78 As Stimulsoft.Report.Components.StiText
    Public Text81 As Stimulsoft.Report.Components.StiText
    Public Text84 As Stimulsoft.Report.Components.StiText
    Public Text85 As Stimulsoft.Report.Components.StiText
    Public Text86 As Stimulsoft.Report.Components.StiText
    Public Text87 As Stimulsoft.Report.Components.StiText
    Public Text91 As Stimulsoft.Report.Components.StiText
    Public Text92 As Stimulsoft.Report.Components.StiText
    Public Text108 As Stimulsoft.Report.Components.StiText
    Public Text111 As Stimulsoft.Report.Components.StiText
    Public Text117 As Stimulsoft.Report.Components.StiText
    Public Text90 As Stimulsoft.Report.Components.StiText
    Public Text134 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Panels, start and end point primitives and line primitives draw the grid of the header
    ''' table; start and end primitives come in pairs that mark the ends of vertical lines drawn
    ''' across bands.
    ''' </summary>
    Public Panel3 As Stimulsoft.Report.Components.StiPanel
    Public Text135 As Stimulsoft.Report.Components.StiText
    Public EndPointPrimitive21 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive2 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive2 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive18 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive16 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLine8 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public EndPointPrimitive4 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLinePrimitive4 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive12 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive12 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive14 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive14 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive15 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive15 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive19 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive18 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive29 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive20 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive30 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive22 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLinePrimitive5 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive33 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive29 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLinePrimitive14 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive16 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive7 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive7 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive31 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive24 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive4 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public HorizontalLine15 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive8 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive8 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLinePrimitive2 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive3 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive45 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public HorizontalLinePrimitive8 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive9 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive10 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive11 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive49 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive25 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLinePrimitive12 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive13 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive15 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive17 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive1 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive1 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLinePrimitive6 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive11 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive11 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLinePrimitive7 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive25 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive17 As Stimulsoft.Report.Components.StiEndPointPrimitive
    ''' <summary>
    ''' GroupHeaderBand1 opens a grouping level whose rows are printed by Data1 and closed by
    ''' GroupFooterBand1.
    ''' </summary>
    Public GroupHeaderBand1 As Stimulsoft.Report.Components.StiGroupHeaderBand
    ''' <summary>
    ''' Data band printing one row per record of its data source; the shapes and the pnlLaTotNE
    ''' panel declared after it belong to the row and total layout.
    ''' </summary>
    Public Data1 As Stimulsoft.Report.Components.StiDataBand
    Public Text96 As Stimulsoft.Report.Components.StiText
    Public Text53 As Stimulsoft.Report.Components.StiText
    Public Shape2 As Stimulsoft.Report.Components.StiShape
    Public Shape3 As Stimulsoft.Report.Components.StiShape
    Public Shape1 As Stimulsoft.Report.Components.StiShape
    Public Text97 As Stimulsoft.Report.Components.StiText
    Public pnlLaTotNE As Stimulsoft.Report.Components.StiPanel
    Public EndPointPrimitive27 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive28 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public Text98 As Stimulsoft.Report.Components.StiText
    Public Text48 As Stimulsoft.Report.Components.StiText
    Public Text49 As Stimulsoft.Report.Components.StiText
    Public Text101 As Stimulsoft.Report.Components.StiText
    Public Text99 As Stimulsoft.Report.Components.StiText
    Public Text65 As Stimulsoft.Report.Components.StiText
    Public Text133 As Stimulsoft.Report.Components.StiText
    Public Text136 As Stimulsoft.Report.Components.StiText
    Public EndPointPrimitive3 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive9 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive10 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive5 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive6 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLinePrimitive1 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public EndPointPrimitive26 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive30 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive31 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive3 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive9 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive6 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive16 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive19 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive13 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive23 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive32 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive34 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive5 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive10 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive28 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive21 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive22 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive17 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive20 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive13 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive23 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive24 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive26 As Stimulsoft.Report.Components.StiStartPointPrimitive
    ''' <summary>
    ''' Group footer whose totals pair each text with a StiSumDecimalFunctionService named
    ''' TextN_Sum; the service accumulates the Decimal sum over the group's rows and its text shows
    ''' the result.
    ''' </summary>
    Public GroupFooterBand1 As Stimulsoft.Report.Components.StiGroupFooterBand
    Public Text116 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Each _Sum service serves only its own text; a new total column needs its own service, or it
    ''' would share another column's running sum.
    ''' </summary>
    Public Text116_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text112 As Stimulsoft.Report.Components.StiText
    Public Text112_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text114 As Stimulsoft.Report.Components.StiText
    Public Text114_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text115 As Stimulsoft.Report.Components.StiText
    Public Text115_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text32 As Stimulsoft.Report.Components.StiText
    Public Text32_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text33 As Stimulsoft.Report.Components.StiText
    Public Text33_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text44 As Stimulsoft.Report.Components.StiText
    Public Text44_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text54 As Stimulsoft.Report.Components.StiText
    Public Text54_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text57 As Stimulsoft.Report.Components.StiText
    Public Text57_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text59 As Stimulsoft.Report.Components.StiText
    Public Text59_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text63 As Stimulsoft.Report.Components.StiText
    Public Text63_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text73 As Stimulsoft.Report.Components.StiText
    Public Text73_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text76 As Stimulsoft.Report.Components.StiText
    Public Text76_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    ''' <summary>
    ''' Panel1 sets Text110 and Text109 next to two more summed totals, Text67 and Text68, each with
    ''' its own service.
    ''' </summary>
    Public Panel1 As Stimulsoft.Report.Components.StiPanel
    Public Text110 As Stimulsoft.Report.Components.StiText
    Public Text67 As Stimulsoft.Report.Components.StiText
    Public Text67_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text68 As Stimulsoft.Report.Components.StiText
    Public Text68_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text109 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' GroupHeaderBand2 and GroupHeaderBand3 nest a second grouping around DataBand1. Their
    ''' footers, GroupFooterBand3 and GroupFooterBand2, close them in inner-to-outer order, each
    ''' with its own decimal sums.
    ''' </summary>
    Public GroupHeaderBand2 As Stimulsoft.Report.Components.StiGroupHeaderBand
    Public GroupHeaderBand3 As Stimulsoft.Report.Components.StiGroupHeaderBand
    Public DataBand1 As Stimulsoft.Report.Components.StiDataBand
    Public Text177 As Stimulsoft.Report.Components.StiText
    Public Text178 As Stimulsoft.Report.Components.StiText
    Public Text179 As Stimulsoft.Report.Components.StiText
    Public Text175 As Stimulsoft.Report.Components.StiText
    Public Text158 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Inner group footer: Text127 and Text128 sum the rows of the innermost group, and
    ''' HorizontalLinePrimitive18 rules them off.
    ''' </summary>
    Public GroupFooterBand3 As Stimulsoft.Report.Components.StiGroupFooterBand
    Public Text126 As Stimulsoft.Report.Components.StiText
    Public Text127 As Stimulsoft.Report.Components.StiText
    Public Text127_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text128 As Stimulsoft.Report.Components.StiText
    Public Text128_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public HorizontalLinePrimitive18 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    ''' <summary>
    ''' Outer group footer: Text124 and Text129 carry sums over the outer group, so they cover every
    ''' inner group it contains.
    ''' </summary>
    Public GroupFooterBand2 As Stimulsoft.Report.Components.StiGroupFooterBand
    Public Text124 As Stimulsoft.Report.Components.StiText
    Public Text124_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text125 As Stimulsoft.Report.Components.StiText
    Public Text129 As Stimulsoft.Report.Components.StiText
    Public Text129_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public HorizontalLinePrimitive19 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    ''' <summary>
    ''' Summary band printed once after all data, holding Text154, Text155 and Text156.
    ''' </summary>
    Public ReportSummaryBand1 As Stimulsoft.Report.Components.StiReportSummaryBand
    Public Text154 As Stimulsoft.Report.Components.StiText
    Public Text155 As Stimulsoft.Report.Components.StiText
    Public Text156 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Vertical line primitives draw the column separators that run down the table across the
    ''' header, data and footer bands.
    ''' </summary>
    Public VerticalLine16 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine21 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine25 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive6 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive9 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive10 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive17 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive3 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive5 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive12 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive14 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive15 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive16 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive18 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive19 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive22 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive7 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive20 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive21 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive23 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive24 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive25 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive26 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive8 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive13 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive27 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive28 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive30 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive4 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive11 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive29 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    ''' <summary>
    ''' Watermark settings for Page1.
    ''' </summary>
    Public Page1_Watermark As Stimulsoft.Report.Components.StiWatermark
    ''' <summary>
    ''' Printer settings stored with the report and used when it is sent to a printer.
    ''' </summary>
    Public Jurnal_vanzari_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings
    ''' <summary>
    ''' The wtrec data source object that the data bands read their rows from; its type,
    ''' wtrecDataSource, is defined outside this class.
    ''' </summary>
    Public wtrec As wtrecDataSource
End Class
