' Builds a fixed-layout Romanian certificate form (the "ADEVERINTA" report) on the Stimulsoft
' StiReport engine. Each TextN__GetValue handler supplies one text component's value at render
' time. Most return constant captions; some copy the public string fields; the rest read the
' current row of wtbl, either through ToString or through CheckExcelValue followed by that
' component's own TextFormat. The page counter is built in two stages: Text50 first emits a
' placeholder during rendering, then ReportWordsToEnd__EndRender swaps in Text50_GetValue_End so
' the final text can use TotalPageCount, which is only known once every page exists.
Option Strict Off
Option Explicit On

Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components


Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Public strings read by the GetValue handlers when the report renders; assign them before
    ''' rendering so the header cells show values rather than defaults.
    ''' </summary>
    Public var_lunaRO As String
    Public var_an As String
    Public var_densoc As String
    Public var_cf As String
    Public var_perioada As String
    Public var_titlu As String
    Public w_dataOra As String
    Public wSemnat1 As String
    Public wSemnat2 As String
    Public wSemnat3 As String

    ''' <summary>
    ''' Employer detail strings that Text49, Text61, Text64 and Text65 pass through ToString into
    ''' the identification block.
    ''' </summary>
    Public wCAEN As String
    Public w_AdrLOC As String
    Public w_AdrTelefon As String
    Public w_AdrEmail As String
    ''' <summary>
    ''' Component fields for the page, its bands, text boxes and line primitives; the handlers below
    ''' reach components through these fields, such as Me.Text70.TextFormat, so the fields must hold
    ''' the live components before any handler runs.
    ''' </summary>
    Public Page1 As StiPage
    Public ReportTitle1 As StiReportTitleBand
    Public Text21 As StiText
    Public Text3 As StiText
    Public Text5 As StiText
    Public Text25 As StiText
    Public Text26 As StiText
    Public Text27 As StiText
    Public Text29 As StiText
    Public Text47 As StiText
    Public Text48 As StiText
    Public Text49 As StiText
    Public Text61 As StiText
    Public Text64 As StiText
    Public Text65 As StiText
    Public Text2 As StiText
    Public Text81 As StiText
    Public Text82 As StiText
    Public Text31 As StiText
    Public Text32 As StiText
    Public Text33 As StiText
    Public Text34 As StiText
    Public Text35 As StiText
    Public Text17 As StiText
    Public Text36 As StiText
    Public Text37 As StiText
    Public Text38 As StiText
    Public Text39 As StiText
    Public Text66 As StiText
    Public Text67 As StiText
    Public Text68 As StiText
    Public Text69 As StiText
    Public Text70 As StiText
    Public Text71 As StiText
    ''' <summary>
    ''' Text50 and Text51 are declared right after this band; Text50 is the page counter whose text
    ''' is replaced when rendering ends.
    ''' </summary>
    Public PageFooter1 As StiPageFooterBand
    Public Text50 As StiText
    Public Text51 As StiText
    ''' <summary>
    ''' Text fields declared after the page header band hold the multi-line column captions of the
    ''' contribution table.
    ''' </summary>
    Public PageHeader1 As StiPageHeaderBand
    Public Text4 As StiText
    Public Text23 As StiText
    Public Text24 As StiText
    Public Text6 As StiText
    Public Text7 As StiText
    Public Text8 As StiText
    Public Text28 As StiText
    Public Text9 As StiText
    ''' <summary>
    ''' Start/end point primitives are paired by number; the engine uses such pairs to anchor drawn
    ''' shapes, so renaming or removing one side of a pair breaks that link.
    ''' </summary>
    Public HorizontalLine1 As StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive1 As StiHorizontalLinePrimitive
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
    Public StartPointPrimitive9 As StiStartPointPrimitive
    Public EndPointPrimitive9 As StiEndPointPrimitive
    ''' <summary>
    ''' Data band whose text fields Text11 and Text77 to Text80 change with each wtbl row, with
    ''' Text11 giving the running row number.
    ''' </summary>
    Public Data1 As StiDataBand
    Public Text11 As StiText
    Public Text77 As StiText
    Public Text78 As StiText
    Public Text79 As StiText
    Public Text80 As StiText
    Public EndPointPrimitive19 As StiEndPointPrimitive
    Public StartPointPrimitive20 As StiStartPointPrimitive
    Public EndPointPrimitive20 As StiEndPointPrimitive
    Public StartPointPrimitive21 As StiStartPointPrimitive
    Public EndPointPrimitive21 As StiEndPointPrimitive
    Public StartPointPrimitive23 As StiStartPointPrimitive
    Public EndPointPrimitive23 As StiEndPointPrimitive
    Public StartPointPrimitive24 As StiStartPointPrimitive
    Public EndPointPrimitive24 As StiEndPointPrimitive
    Public StartPointPrimitive25 As StiStartPointPrimitive
    Public EndPointPrimitive25 As StiEndPointPrimitive
    Public StartPointPrimitive26 As StiStartPointPrimitive
    Public EndPointPrimitive26 As StiEndPointPrimitive
    Public EndPointPrimitive27 As StiEndPointPrimitive
    Public EndPointPrimitive28 As StiEndPointPrimitive
    Public HorizontalLinePrimitive5 As StiHorizontalLinePrimitive
    Public StartPointPrimitive19 As StiStartPointPrimitive
    Public StartPointPrimitive27 As StiStartPointPrimitive
    Public StartPointPrimitive28 As StiStartPointPrimitive
    ''' <summary>
    ''' Summary band fields, declared after it, carry the notes, the B.2 and C sections, the
    ''' signature lines and the seniority values.
    ''' </summary>
    Public ReportSummary1 As StiReportSummaryBand
    Public Text1 As StiText
    Public Text10 As StiText
    Public Text52 As StiText
    Public Text53 As StiText
    Public Text54 As StiText
    Public Text55 As StiText
    Public Text56 As StiText
    Public Text57 As StiText
    Public Text58 As StiText
    Public Text59 As StiText
    Public Text60 As StiText
    Public Text12 As StiText
    Public Text13 As StiText
    Public Text14 As StiText
    Public Text15 As StiText
    Public Text16 As StiText
    Public Text18 As StiText
    Public Text19 As StiText
    Public Text20 As StiText
    Public Text22 As StiText
    Public Text30 As StiText
    Public Text40 As StiText
    Public Text41 As StiText
    Public Text42 As StiText
    Public Text43 As StiText
    Public Text44 As StiText
    Public Text45 As StiText
    Public Text154 As StiText
    Public Text155 As StiText
    Public Text46 As StiText
    Public Text72 As StiText
    Public Text73 As StiText
    Public Text74 As StiText
    Public Text75 As StiText
    Public Text76 As StiText
    ''' <summary>
    ''' Vertical line primitives that draw the table's column rules; they have no handlers and take
    ''' part in layout only.
    ''' </summary>
    Public VerticalLinePrimitive7 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive8 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive9 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive11 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive12 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive13 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive14 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive15 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive16 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive1 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive2 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive3 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive4 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive5 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive6 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive17 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive18 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive19 As StiVerticalLinePrimitive
    ''' <summary>
    ''' Watermark and printer settings objects held at report level, with no logic of their own in
    ''' this class.
    ''' </summary>
    Public Page1_Watermark As StiWatermark
    Public Report_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings
    ''' <summary>
    ''' Typed data source whose current-row properties (NUME, CNP, LUNA, BC, CID and others) the
    ''' handlers read; during data band rendering they reflect the row being printed.
    ''' </summary>
    Public wtbl As wtblDataSource

    ''' <summary>
    ''' Builds the component tree through InitializeComponent; the handlers depend on it because
    ''' they dereference component fields such as Text77.TextFormat.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' From here on each handler sets e.Value, which the engine shows in the matching component; a
    ''' handler with a string literal always produces the same caption no matter the data.
    ''' </summary>
    Sub Text21__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "ADEVERINTA"
    End Sub

    Sub Text3__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "A.   Date de identificare angajator:"
    End Sub

    Sub Text5__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Denumire/nume"
    End Sub

    Sub Text25__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cod CAEN"
    End Sub

    Sub Text26__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Adresa"
    End Sub

    Sub Text27__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Telefon / Fax"
    End Sub

    Sub Text29__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Email/Pagina internet"
    End Sub

    ''' <summary>
    ''' Passes the employer name field through the report's ToString helper with the sender
    ''' component, so the engine applies its own conversion rules to the value.
    ''' </summary>
    Sub Text47__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.var_densoc, True)
    End Sub

    Sub Text48__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.var_cf, True)
    End Sub

    Sub Text49__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.wCAEN, True)
    End Sub

    Sub Text61__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.w_AdrLOC, True)
    End Sub

    Sub Text64__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.w_AdrTelefon, True)
    End Sub

    Sub Text65__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.w_AdrEmail, True)
    End Sub

    ''' <summary>
    ''' Dotted runs in captions like this one leave blank space on the printed form to be filled in
    ''' by hand.
    ''' </summary>
    Sub Text2__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Numar de inregistrare la angajator ........................................"
    End Sub

    Sub Text81__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "data........................"
    End Sub

    Sub Text82__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Codul unic de inregistrare/codul fiscal"
    End Sub

    ''' <summary>
    ''' Section B caption; the 0.5% rate named in Text39 and the notes is fixed text and is not
    ''' computed anywhere in this class.
    ''' </summary>
    Sub Text31__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "B.   Date privind plata contributiilor la bugetul asigurarilor pentru somaj :"
    End Sub

    Sub Text32__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Pentru doamna / domnul "
    End Sub

    Sub Text33__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ",CNP"
    End Sub

    Sub Text34__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ", care se legitimeaza cu"
    End Sub

    Sub Text35__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "BI/CI/Adeverinta seria"
    End Sub

    Sub Text17__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "numarul"
    End Sub

    Sub Text36__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "salariat din data de"
    End Sub

    Sub Text37__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "pana data de"
    End Sub

    Sub Text38__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ",in calitatea noastra de angajator, am retinut si virat la bugetul asigurarilor pentru somaj sumele reprezentand contributia individuala in valoare"
    End Sub

    Sub Text39__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "de 0.5% si contributia datorata de angajator dupa cum urmeaza :"
    End Sub

    ''' <summary>
    ''' Person-level values come from the current wtbl row, so on a multi-row source they show
    ''' whichever row is current when the component renders.
    ''' </summary>
    Sub Text66__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.wtbl.NUME, True)
    End Sub

    Sub Text67__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.wtbl.CNP, True)
    End Sub

    Sub Text68__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.wtbl.BULETIN_SERIE, True)
    End Sub

    Sub Text69__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.wtbl.BULETIN_NR, True)
    End Sub

    ''' <summary>
    ''' Converts DATA_ANG through CheckExcelValue and then formats it with Text70's own TextFormat,
    ''' so the date's look is set by the component format, not here.
    ''' </summary>
    Sub Text70__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text70.TextFormat.Format(Me.CheckExcelValue(sender, Me.wtbl.DATA_ANG))
    End Sub

    ''' <summary>
    ''' Sends a literal dotted placeholder through the same CheckExcelValue and TextFormat path, so
    ''' the "until" date stays blank for manual entry.
    ''' </summary>
    Sub Text71__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text71.TextFormat.Format(Me.CheckExcelValue(sender, "......................................"))
    End Sub

    ''' <summary>
    ''' Emits a placeholder on the first pass because TotalPageCount is not yet final;
    ''' StoreToPrinted keeps the value on the rendered component so ReportWordsToEnd__EndRender can
    ''' replace it later.
    ''' </summary>
    Sub Text50__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#pagina {PageNumber} din {TotalPageCount}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Final page counter text built after rendering; for PageNumber 2 and TotalPageCount 5 it
    ''' returns "pagina 2 din 5".
    ''' </summary>
    Function Text50_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As String = "pagina " + Me.ToString(sender, Me.PageNumber, True) + " din " + Me.ToString(sender, Me.TotalPageCount, True)
        Return result
    End Function

    ''' <summary>
    ''' Constant footer caption with no data dependency.
    ''' </summary>
    Sub Text51__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "(c) Northwind Labs         www.northwind.example"
    End Sub

    ''' <summary>
    ''' Column headers of the contribution table; Text4 labels the row-number column that Text11
    ''' fills.
    ''' </summary>
    Sub Text4__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "NR.CRT."
    End Sub

    Sub Text23__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "LUNA SI ANUL"
    End Sub

    ''' <summary>
    ''' vbCrLf breaks the caption into stacked lines to fit a narrow column; the leading spaces pad
    ''' the shorter lines so they sit roughly centred under the longer middle line.
    ''' </summary>
    Sub Text24__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "     BAZA " + vbCrLf + "DE CALCUL" + vbCrLf + "      (BC)"
    End Sub

    Sub Text6__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "SUMA " + vbCrLf + "REPREZENTAND " + vbCrLf + "CONTRIBUTIA " + vbCrLf + "INDIVIDUALA"
    End Sub

    Sub Text7__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "INSTRUMENT" + vbCrLf + "DE PLATA," + vbCrLf + "NUMARUL SI" + vbCrLf + "DATA ACESTUIA"
    End Sub

    Sub Text8__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "SUMA " + vbCrLf + "REPREZENTAND " + vbCrLf + "CONTRIBUTIA " + vbCrLf + "DATORATA DE" + vbCrLf + "ANGAJATOR"
    End Sub

    Sub Text28__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "INSTRUMENT" + vbCrLf + "DE PLATA," + vbCrLf + "NUMARUL SI" + vbCrLf + "DATA " + vbCrLf + "ACESTUIA"
    End Sub

    ''' <summary>
    ''' Eight-line header joined with vbCrLf; changing the wording means adjusting the breaks so the
    ''' text still fits the column height.
    ''' </summary>
    Sub Text9__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "NUMARUL SI DATA" + vbCrLf + "INREGISTRARII LA" + vbCrLf + "A.J.O.F.M./" + vbCrLf + "A.M.O.F.M A" + vbCrLf + "DECLARATIEI LUNARE" + vbCrLf + "PRIVIND EVIDENTA " + vbCrLf + "NOMINALA A" + vbCrLf + "ASIGURATILOR"
    End Sub

    ''' <summary>
    ''' Appends a period to the engine's running Line number, so the third row prints "3.".
    ''' </summary>
    Sub Text11__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.Line, True) + "."
    End Sub

    ''' <summary>
    ''' LUNA and AN fill separate cells, each formatted by its own component's TextFormat after
    ''' CheckExcelValue.
    ''' </summary>
    Sub Text77__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text77.TextFormat.Format(Me.CheckExcelValue(sender, Me.wtbl.LUNA))
    End Sub

    Sub Text78__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text78.TextFormat.Format(Me.CheckExcelValue(sender, Me.wtbl.AN))
    End Sub

    ''' <summary>
    ''' BC and CID are formatted by their component formats, so decimal places and separators for
    ''' the base and the contribution depend on Text79 and Text80 settings.
    ''' </summary>
    Sub Text79__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text79.TextFormat.Format(Me.CheckExcelValue(sender, Me.wtbl.BC))
    End Sub

    Sub Text80__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text80.TextFormat.Format(Me.CheckExcelValue(sender, Me.wtbl.CID))
    End Sub

    ''' <summary>
    ''' Start of the footnotes; the long note sentences are split across several components, each
    ''' holding one printed line.
    ''' </summary>
    Sub Text1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "NOTA :"
    End Sub

    Sub Text10__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "- Se completeaza descrescator pentru maxim 12 luni de la data incetarii raporturilor de munca sau de serviciu pentru care angajatorul a virat la"
    End Sub

    Sub Text52__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "bugetul asigurarilor pentru somaj sumele reprezentand contributiile prevazute de lege."
    End Sub

    Sub Text53__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "- BC baza lunara de calcul asupra careia se aplica contributia individuala in cota de 0.5% , determinata in conformitate cu prevederile art.14 din"
    End Sub

    Sub Text54__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Normele metodologice de aplicare a LEgii nr.76/2002,aprobate prin H.G. nr.174/2002,cu modif. si completarile ulterioare."
    End Sub

    Sub Text55__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "- Coloana 4 se completeaza cu suma rezultata prin aplicarea cotei de 0.5% asupra bazei de calcul prevazute la coloana 3."
    End Sub

    ''' <summary>
    ''' The trailing vbCrLf adds an extra line break after the sentence, which takes vertical space
    ''' inside Text56 before Text57 continues the note.
    ''' </summary>
    Sub Text56__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "- Coloana 6 se completeaza cu suma rezultata prin aplicarea cotei contributiei datorate de angajator asupra sumei platite persoanei reprezentand " + vbCrLf
    End Sub

    Sub Text57__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "elementele constitutive ale fondului total de salarii brute lunare prevazute la art.13 din Normele metodologice de aplicare a Legii nr.76/2002,"
    End Sub

    Sub Text58__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "aprobate prin H.G. nr.174/2002, cu modificarile si completarile ulterioare."
    End Sub

    Sub Text59__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "- Pentru lunile pt. care angajatorul a incasat de la AJOFM/AMOFM diferenta dintre drepturile banesti cuvenite potrivit legii ca urmare  a conventiei "
    End Sub

    Sub Text60__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "incheiate si suma reprezentand contributia datorata de angajator,col.7 se completeaza cu nr. si data conventiei incheiate."
    End Sub

    ''' <summary>
    ''' B.2 block offers alternative statements with dotted gaps; none of them is chosen or filled
    ''' by code.
    ''' </summary>
    Sub Text12__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "B.2."
    End Sub

    Sub Text13__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "In calitatea noastra de angajator(se completeaza varianta corespunzatoare) :"
    End Sub

    Sub Text14__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "nu inregistram debite la Bugetul asigurarilor pentru somaj"
    End Sub

    Sub Text15__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "pt. perioada....................................."
    End Sub

    Sub Text16__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "nu s-a retinut si virat contributia individuala in suma totala de ........................................."
    End Sub

    Sub Text18__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "si platit contributia datorata de angajator in suma de ................................."
    End Sub

    Sub Text19__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "ne regasim in una din situatiile prevazute la art.34 alin.(2) din Legea nr.76/2002, cu modificarile si completarile ulterioare, respectiv"
    End Sub

    Sub Text20__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "...............................................perioada...................................."
    End Sub

    Sub Text22__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "C."
    End Sub

    Sub Text30__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Date privind raporturile de munca sau de serviciu ale salariatului :"
    End Sub

    ''' <summary>
    ''' Seniority sentence is split so Text72 and Text74 can insert VEC_ANI and VEC_LUNI between the
    ''' constant words in Text73 and Text75.
    ''' </summary>
    Sub Text40__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Dl/d-na are un stagiu de cotizare (vechime totala in munca) de "
    End Sub

    Sub Text41__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Actul in baza caruia a fost incadrat in munca, numar si data..................................... . Data angajarii"
    End Sub

    Sub Text42__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Data incetarii raporturilor de munca sau de serviciu"
    End Sub

    Sub Text43__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Perioade pt care raporturile de munca sau de servicu au fost suspendate * :"
    End Sub

    Sub Text44__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Data de suspendare.............................data de incetare a suspendarii........................ motivul suspendarii.............................................................................."
    End Sub

    Sub Text45__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Sub sanctiunile aplicate falsului in acte publice, declar ca am examinat intreg continutul acestei adeverinte si in conformitate cu informatiile"
    End Sub

    ''' <summary>
    ''' Signature lines come from wSemnat1 and wSemnat2; the handlers here read only these two of
    ''' the three wSemnat fields.
    ''' </summary>
    Sub Text154__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.wSemnat1, True)
    End Sub

    Sub Text155__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.wSemnat2, True)
    End Sub

    Sub Text46__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "furnizate, o declar corecta si completa."
    End Sub

    ''' <summary>
    ''' Years of seniority from the current wtbl row, formatted by Text72's TextFormat.
    ''' </summary>
    Sub Text72__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text72.TextFormat.Format(Me.CheckExcelValue(sender, Me.wtbl.VEC_ANI))
    End Sub

    Sub Text73__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "ani si"
    End Sub

    ''' <summary>
    ''' Months of seniority, formatted the same way through Text74's TextFormat.
    ''' </summary>
    Sub Text74__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text74.TextFormat.Format(Me.CheckExcelValue(sender, Me.wtbl.VEC_LUNI))
    End Sub

    Sub Text75__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "luni."
    End Sub

    ''' <summary>
    ''' Shows DATA_ANG a second time in section C, formatted independently by Text76, so its format
    ''' can differ from Text70's.
    ''' </summary>
    Sub Text76__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text76.TextFormat.Format(Me.CheckExcelValue(sender, Me.wtbl.DATA_ANG))
    End Sub

    ''' <summary>
    ''' Runs after rendering ends and replaces Text50's value source with Text50_GetValue_End
    ''' through a StiGetValue delegate; by then PageNumber and TotalPageCount are final, and
    ''' dropping this step leaves the first-pass placeholder text in place.
    ''' </summary>
    Sub ReportWordsToEnd__EndRender(ByVal sender As Object, ByVal e As EventArgs)
        Me.Text50.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text50_GetValue_End))
    End Sub


End Class
