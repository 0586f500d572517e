' Builds a two-page Stimulsoft report that prints an employer certificate of a person's earnings
' for unemployment-benefit purposes: employer identification, the person's identity data, a table
' of monthly contribution bases, and a second page of notes and blank lines to complete by hand.
' Each StiText component gets its text from a matching __GetValue handler. Most handlers return
' fixed Romanian labels, some read the employer strings held in public fields, and the table cells
' read the current row of wtbl as the data band iterates. Page numbering in both footers is
' deferred: the footer handlers emit a placeholder that is stored on the printed page, and the
' EndRender handler later swaps in the _End functions once the total page count is known. The
' public fields are read at render time, so they must be assigned before rendering starts.
Imports Stimulsoft.Base
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Print

Partial Public Class Report
    Inherits StiReport

    ''' <summary>
    ''' Header strings are public so code outside the report can assign them before rendering.
    ''' Text47 through Text65 read var_densoc, var_cf, wCAEN, w_AdrLOC, w_AdrTelefon and w_AdrEmail
    ''' each time they render, so a change after rendering has no effect until the report is
    ''' rendered again.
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
    Public wCAEN As String
    Public w_AdrLOC As String
    Public w_AdrTelefon As String
    Public w_AdrEmail As String

    ''' <summary>
    ''' References to the report's pages, bands, texts and line primitives. Handlers such as
    ''' Text77__GetValue dereference their own component through these fields, so the fields must be
    ''' assigned before rendering.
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
    Public Text31 As StiText
    Public Text32 As StiText
    Public Text33 As StiText
    Public Text34 As StiText
    Public Text17 As StiText
    Public Text38 As StiText
    Public Text39 As StiText
    Public Text47 As StiText
    Public Text48 As StiText
    Public Text49 As StiText
    Public Text61 As StiText
    Public Text64 As StiText
    Public Text65 As StiText
    Public Text66 As StiText
    Public Text67 As StiText
    Public Text68 As StiText
    Public Text69 As StiText
    Public Text2 As StiText
    Public Text81 As StiText
    Public Text82 As StiText
    Public Text35 As StiText
    Public Text14 As StiText
    Public Text20 As StiText
    Public PageFooter1 As StiPageFooterBand
    Public Text50 As StiText
    Public Text51 As StiText
    Public PageHeader1 As StiPageHeaderBand
    Public Text4 As StiText
    Public Text23 As StiText
    Public Text24 As StiText
    Public Text6 As StiText
    Public Text7 As StiText
    Public Text8 As StiText
    Public Text9 As StiText
    Public Text28 As StiText
    Public Text36 As StiText
    Public Text37 As StiText
    Public Text62 As StiText
    Public Text63 As StiText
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
    Public StartPointPrimitive6 As StiStartPointPrimitive
    Public EndPointPrimitive6 As StiEndPointPrimitive
    Public StartPointPrimitive8 As StiStartPointPrimitive
    Public EndPointPrimitive8 As StiEndPointPrimitive
    ''' <summary>
    ''' Data band whose rows drive the table. Text11 and Text77 to Text80 are evaluated once per
    ''' row, which is why they read the row counter and wtbl rather than fixed values.
    ''' </summary>
    Public Data1 As StiDataBand
    Public Text11 As StiText
    Public Text77 As StiText
    Public Text78 As StiText
    Public Text79 As StiText
    Public Text80 As StiText
    Public EndPointPrimitive19 As StiEndPointPrimitive
    Public EndPointPrimitive21 As StiEndPointPrimitive
    Public EndPointPrimitive25 As StiEndPointPrimitive
    Public EndPointPrimitive26 As StiEndPointPrimitive
    Public EndPointPrimitive27 As StiEndPointPrimitive
    Public EndPointPrimitive28 As StiEndPointPrimitive
    Public HorizontalLinePrimitive5 As StiHorizontalLinePrimitive
    Public EndPointPrimitive24 As StiEndPointPrimitive
    Public StartPointPrimitive21 As StiStartPointPrimitive
    Public StartPointPrimitive24 As StiStartPointPrimitive
    Public StartPointPrimitive25 As StiStartPointPrimitive
    Public StartPointPrimitive26 As StiStartPointPrimitive
    Public StartPointPrimitive19 As StiStartPointPrimitive
    Public StartPointPrimitive27 As StiStartPointPrimitive
    Public StartPointPrimitive28 As StiStartPointPrimitive
    Public VerticalLinePrimitive7 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive9 As StiVerticalLinePrimitive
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
    Public VerticalLinePrimitive18 As StiVerticalLinePrimitive
    Public EndPointPrimitive5 As StiEndPointPrimitive
    Public Page1_Watermark As StiWatermark
    Public Page2 As StiPage
    Public PageHeaderBand1 As StiPageHeaderBand
    Public Text10 As StiText
    Public Text22 As StiText
    Public Text30 As StiText
    Public Text44 As StiText
    Public Text12 As StiText
    Public Text13 As StiText
    Public Text15 As StiText
    Public Text16 As StiText
    Public Text18 As StiText
    Public Text19 As StiText
    Public Text1 As StiText
    Public Text42 As StiText
    Public Text43 As StiText
    Public Text52 As StiText
    Public Text45 As StiText
    Public Text46 As StiText
    Public HorizontalLinePrimitive2 As StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive3 As StiHorizontalLinePrimitive
    Public PageFooterBand1 As StiPageFooterBand
    Public Text40 As StiText
    Public Text41 As StiText
    Public Page2_Watermark As StiWatermark
    Public Report_PrinterSettings As StiPrinterSettings
    ''' <summary>
    ''' Row source for the report. Text66 to Text69 read the person's identity fields from it, and
    ''' Text77 to Text80 read one month's values from the current row.
    ''' </summary>
    Public wtbl as wtblDataSource
    

    ''' <summary>
    ''' Delegates all setup to InitializeComponent. Until that call has run, the component fields
    ''' above are Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent
    End Sub

    ''' <summary>
    ''' Document title printed at the top of the first page.
    ''' </summary>
    Public Sub Text21__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "ADEVERINTA"
    End Sub

    Public Sub Text3__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "A.   Date de identificare angajator:"
    End Sub

    Public Sub Text5__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "Denumire/nume"
    End Sub

    Public Sub Text25__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "Cod CAEN"
    End Sub

    Public Sub Text26__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "Adresa"
    End Sub

    Public Sub Text27__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "Telefon / Fax"
    End Sub

    Public Sub Text29__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "Email/Pagina internet"
    End Sub

    ''' <summary>
    ''' Heading for section B. The sentence that follows is split across Text32, Text66, Text33,
    ''' Text67, Text34, Text68, Text17, Text69, Text35, Text38 and Text39, so labels and data
    ''' alternate on the page.
    ''' </summary>
    Public Sub Text31__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "B.   Date pentru  stabilirea in conditiile legii a indemnizatiei de somaj:"
    End Sub

    Public Sub Text32__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "Pentru doamna / domnul "
    End Sub

    ''' <summary>
    ''' The leading comma joins this label directly onto the person's name printed by the component
    ''' before it.
    ''' </summary>
    Public Sub Text33__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = ",CNP"
    End Sub

    Public Sub Text34__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "actul de identitate seria"
    End Sub

    Public Sub Text17__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "numarul"
    End Sub

    Public Sub Text38__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "care constituie baza de calcul a contributiei asiguratorie pentru munca ,datorata de angajator la bugetul de stat, potrivit prevederilor legale"
    End Sub

    Public Sub Text39__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "pentru ultimele 12 luni in care s-a realizat stagiu de cotizare in sistemul asiurarilor pentru somaj si s-a datorat aceasta contributie sunt:"
    End Sub

    ''' <summary>
    ''' Values go through the report's ToString helper with the sender, so each component converts
    ''' the field in its own context. A blank field simply prints as empty text next to its label.
    ''' </summary>
    Public Sub Text47__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = ToString(sender, var_densoc, True)
    End Sub

    Public Sub Text48__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = ToString(sender, var_cf, True)
    End Sub

    Public Sub Text49__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = ToString(sender, wCAEN, True)
    End Sub

    Public Sub Text61__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = ToString(sender, w_AdrLOC, True)
    End Sub

    Public Sub Text64__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = ToString(sender, w_AdrTelefon, True)
    End Sub

    Public Sub Text65__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = ToString(sender, w_AdrEmail, True)
    End Sub

    ''' <summary>
    ''' The person's name, CNP and identity card series and number all come from the current wtbl
    ''' row rather than from the header fields.
    ''' </summary>
    Public Sub Text66__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = ToString(sender, wtbl.NUME, True)
    End Sub

    Public Sub Text67__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = ToString(sender, wtbl.CNP, True)
    End Sub

    Public Sub Text68__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = ToString(sender, wtbl.BULETIN_SERIE, True)
    End Sub

    Public Sub Text69__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = ToString(sender, wtbl.BULETIN_NR, True)
    End Sub

    ''' <summary>
    ''' The dotted text is a blank line left for the employer to fill in by hand. The same pattern
    ''' is used for the date in Text81.
    ''' </summary>
    Public Sub Text2__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "Numar de inregistrare la angajator ............................................................."
    End Sub

    Public Sub Text81__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "data ............................................"
    End Sub

    Public Sub Text82__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "Codul unic de inregistrare/codul fiscal"
    End Sub

    ''' <summary>
    ''' Starts with a comma because it continues the sentence begun by the data printed just before
    ''' it.
    ''' </summary>
    Public Sub Text35__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = ",veniturile care constituie baza de calcul a indemnizatiei de somaj si veniturile"
    End Sub

    Public Sub Text14__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "B1."
    End Sub

    ''' <summary>
    ''' vbCrLf splits the annex reference into two lines inside one component instead of using two
    ''' components.
    ''' </summary>
    Public Sub Text20__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "ANEXA nr.7 la HG nr.80/2018" & vbCrLf & "(Anexa nr.26 la normele metodologice aprobate prin HG nr.174/2002)"
    End Sub

    ''' <summary>
    ''' The #%# prefix marks this text as a placeholder, and StoreToPrinted keeps it on the rendered
    ''' page. TotalPageCount is not final while pages are still being produced, so
    ''' ReportWordsToEnd__EndRender later replaces the text with the result of Text50_GetValue_End.
    ''' </summary>
    Public Sub Text50__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "#%#pagina {PageNumber} din {TotalPageCount}"
            e.StoreToPrinted = true
    End Sub

    ''' <summary>
    ''' Runs after rendering has finished, so TotalPageCount holds the final count. For the second
    ''' page of a three-page result it returns "pagina 2 din 3".
    ''' </summary>
    Public Function Text50_GetValue_End(sender As StiComponent) As String
            Dim temp = "pagina " + ToString(sender, PageNumber, True) + " din " + ToString(sender, TotalPageCount, True)
            Text50_GetValue_End = temp
    End Function

    ''' <summary>
    ''' Fixed credit line. Text41 prints the identical string in the second page's footer.
    ''' </summary>
    Public Sub Text51__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "(c) Northwind Apps          www.northwindapps.example"
    End Sub

    ''' <summary>
    ''' Column headers for the monthly table. The header texts are set by separate components, and
    ''' Text28, Text9, Text36, Text37, Text62 and Text63 print the column numbers (1) to (6) beneath
    ''' them.
    ''' </summary>
    Public Sub Text4__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "Nr. crt"
    End Sub

    Public Sub Text23__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "Luna si anul"
    End Sub

    ''' <summary>
    ''' The vbCrLf breaks stack the header into short lines so it fits a narrow column. Text6 and
    ''' Text7 use the same technique.
    ''' </summary>
    Public Sub Text24__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "Baza de " & vbCrLf & "calcul" & vbCrLf & "contributie" & vbCrLf & "asiguratorie" & vbCrLf & "pentru munca" & vbCrLf & "   (BC)"
    End Sub

    Public Sub Text6__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "Baza de calcul" & vbCrLf & "a indemnizatiei" & vbCrLf & "de somaj" & vbCrLf & "(BCIS)"
    End Sub

    Public Sub Text7__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "Numarul de " & vbCrLf & "inregistrare a" & vbCrLf & "declaratiei lunare " & vbCrLf & "validata"
    End Sub

    Public Sub Text8__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "Natura veniturilor din care este constituita baza de calcul a indemnizatiei de somaj"
    End Sub

    ''' <summary>
    ''' Component names do not follow column order: Text28 prints (1) and Text9 prints (2).
    ''' </summary>
    Public Sub Text9__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "(2)"
    End Sub

    Public Sub Text28__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "(1)"
    End Sub

    Public Sub Text36__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "(3)"
    End Sub

    Public Sub Text37__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "(4)"
    End Sub

    Public Sub Text62__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "(5)"
    End Sub

    Public Sub Text63__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "(6)"
    End Sub

    ''' <summary>
    ''' Line is the band's running row counter, so the third month listed prints as "3.". This gives
    ''' column (1) its numbering without any data field.
    ''' </summary>
    Public Sub Text11__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = ToString(sender, Line, True) & "."
    End Sub

    ''' <summary>
    ''' The raw wtbl value is passed through CheckExcelValue and then formatted with this
    ''' component's own TextFormat. Changing a column's display therefore means editing the
    ''' component's format, not this handler. Text78 to Text80 follow the same pattern for year and
    ''' amounts.
    ''' </summary>
    Public Sub Text77__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = Text77.TextFormat.Format(CheckExcelValue(sender, wtbl.LUNA))
    End Sub

    Public Sub Text78__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = Text78.TextFormat.Format(CheckExcelValue(sender, wtbl.AN))
    End Sub

    ''' <summary>
    ''' BZCAM feeds the BC column and BAZA_SOMAJ feeds the BCIS column. Keeping these two handlers
    ''' on the right fields is what keeps the column headers truthful.
    ''' </summary>
    Public Sub Text79__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = Text79.TextFormat.Format(CheckExcelValue(sender, wtbl.BZCAM))
    End Sub

    Public Sub Text80__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = Text80.TextFormat.Format(CheckExcelValue(sender, wtbl.BAZA_SOMAJ))
    End Sub

    ''' <summary>
    ''' Explanatory note for the table. It describes descending month order, a maximum of twelve
    ''' months, and the meaning of columns 3, 4 and 6. The long fixed text is broken with vbCrLf at
    ''' points chosen to match the component's width, so editing the wording may require re-breaking
    ''' the lines.
    ''' </summary>
    Public Sub Text10__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "Se completează descrescător pentru maximum 12 luni in care s-a realizat stagiul de cotizare şi pentru care angajatorul are obligaţia de a vira in contul bugetului de stat sumele " & vbCrLf & _
                "reprezentand contribuţia asigurătorie pentru muncă prevăzute de lege, incepand cu luna incetării raporturilor de muncă sau de serviciu ori a raporturilor juridice in temeiul cărora" & vbCrLf & _
                "persoana este asigurată obligatoriu in sistemul asigurărilor pentru şomaj conform art. 19 din Legea nr. 76/2002, cu modificările şi completările ulterioare. In situaţia in care " & vbCrLf & _
                "incetarea se realizează cu data de 1 a lunii, se completează descrescător pentru maximum 12 luni incepand cu luna anterioară lunii incetării." & vbCrLf & _
                "- Coloana 3 - BC - baza lunară de calcul al contribuţiei asigurătorie pentru muncă determinată in conformitate cu dispoziţiile Legii nr. 227/2015 privind Codul fiscal, cu modificările" & vbCrLf & _
                " şi completările ulterioare." & vbCrLf & _
                "- Coloana 4 - BCIS - baza lunară de calcul al indemnizaţiei de şomaj. Se completează cu veniturile care constituie baza de calcul al indemnizaţiei de şomaj in conformitate cu art." & vbCrLf & _
                "191 alin. (1) din Normele metodologice de aplicare a Legii nr. 76/2002 privind sistemul asigurărilor pentru şomaj şi stimularea ocupării forţei de muncă, cu modificările şi " & vbCrLf & _
                "completările ulterioare. Pentru perioadele anterioare datei de 01.01.2018 se completează cu baza lunară de calcul asupra căreia se aplică contribuţia individuală la bugetul" & vbCrLf & _
                "asigurărilor pentru şomaj in cota prevăzută de lege, determinată in conformitate cu dispoziţiile titlului V ""Contribuţii sociale obligatorii"" cap. IV din Legea nr. 227/2015, cu " & vbCrLf & _
                "modificările şi completările ulterioare,in vigoare pană la data de 1 ianuarie 2018." & vbCrLf & _
                "- Coloana 6 se completează cu natura veniturilor din care este constituită baza de calcul al indemnizaţiei de şomaj. Pentru perioadele anterioare datei de 01.01.2018 se " & vbCrLf & _
                "completează cu natura veniturilor din care este constituită baza lunară de calcul asupra căreia se aplică contribuţia individuală la bugetul asigurărilor pentru şomaj in cota " & vbCrLf & _
                "prevăzută de lege, determinată in conformitate cu dispoziţiile titlului V ""Contribuţii sociale obligatorii"" cap. IV din Legea nr. 227/2015 privind Codul fiscal, cu modificările şi" & vbCrLf & _
                "completările ulterioare."
    End Sub

    ''' <summary>
    ''' Section C heading. Its label text comes from Text30.
    ''' </summary>
    Public Sub Text22__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "C."
    End Sub

    Public Sub Text30__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "Date privind raporturile de muncă/de serviciu/alte raporturi ale persoanei:"
    End Sub

    ''' <summary>
    ''' Text44, Text16 and Text18 return identical blank lines so that several suspension periods
    ''' can be written in by hand. Removing one leaves less space on the printed form.
    ''' </summary>
    Public Sub Text44__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "Data de suspendare.............................data de incetare a suspendarii........................ motivul suspendarii.............................................................................."
    End Sub

    Public Sub Text12__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "B2."
    End Sub

    ''' <summary>
    ''' The trailing spaces and the word "perioada" leave room on the page for the period to be
    ''' written in after it. No field value is appended here.
    ''' </summary>
    Public Sub Text13__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "In calitatea noastră de angajator (Se completează pentru perioada anterioară datei de 01.01.2018, după caz.): ne regăsim in una dintre situaţiile prevăzute la art. 34 alin. (2) din" & vbCrLf & _
                " Legea nr. 76/2002 privind sistemul asigurărilor pentru şomaj şi stimularea ocupării forţei de muncă, astfel cum era in vigoare pană la data de 01.01.2018, respectiv " & vbCrLf & _
                "                                               perioada "
    End Sub

    ''' <summary>
    ''' A single component holds several labelled blank lines separated by vbCrLf. The final line is
    ''' the footnote that the asterisk in the suspension line refers to.
    ''' </summary>
    Public Sub Text15__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "Actul in baza căruia a fost incadrat in muncă sau Actul in baza căruia s-a stabilit raportul juridic prevăzut la art. 17 alin. (1) din lege, număr" & vbCrLf & _
                " şi data ...................................." & vbCrLf & _
                "Data angajării/stabilirii raportului juridic prevăzut la art. 17 alin. (1) din Legea nr. 76/2002, cu modificările şi completările " & vbCrLf & _
                "ulterioare ............................................" & vbCrLf & _
                "Data incetării raporturilor de muncă sau de serviciu ori a raportului juridic prevăzut la art. 17 alin. (1) din lege . . . . . . . . . ." & vbCrLf & _
                "Temeiul legal al incetării raporturilor de muncă sau de serviciu (art. şi act normativ) . . . . . . . . . ." & vbCrLf & _
                "Perioade pentru care raporturile de muncă sau de serviciu, respectiv, după caz, raportul juridic prevăzut la art. 17 alin. (1) din Legea nr.76/2002," & vbCrLf & _
                " cu modificările şi completările ulterioare, au fost suspendate*): " & vbCrLf & _
                "*) Se completează pentru fiecare perioadă de suspendare."
    End Sub

    Public Sub Text16__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "Data de suspendare.............................data de incetare a suspendarii........................ motivul suspendarii.............................................................................."
    End Sub

    Public Sub Text18__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "Data de suspendare.............................data de incetare a suspendarii........................ motivul suspendarii.............................................................................."
    End Sub

    ''' <summary>
    ''' The double-asterisk footnote and the signer's declaration share one component, split by
    ''' vbCrLf.
    ''' </summary>
    Public Sub Text19__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "**) In cazul suspendării pentru incapacitate temporară de muncă se va specifica numărul de zile de concediu medical." & vbCrLf & _
                "Cunoscand sancţiunile aplicate infracţiunilor de fals in inscrisuri, declar că am examinat intreg conţinutul acestei adeverinţe şi, in conformitate" & vbCrLf & _
                " cu informaţiile furnizate, o declar corectă şi completă."
    End Sub

    Public Sub Text1__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "NOTA :"
    End Sub

    ''' <summary>
    ''' Signature block for two signers. The runs of spaces align the two columns in a single text,
    ''' so font or width changes in the component will misalign them.
    ''' </summary>
    Public Sub Text42__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "Administrator/Director/Reprezentant legal                                                     Compartimentul ................... " & vbCrLf & _
                "Nume și prenume, funcția                                                                                  Nume și prenume, funcția " & vbCrLf & _
                "        (în clar)                                                                                                               (în clar) " & vbCrLf & _
                "--------------------------------------------------                                                         --------------------------------------"
    End Sub

    ''' <summary>
    ''' Text43, Text45 and Text46 are identical blank rows for technical-unemployment suspension
    ''' periods, introduced by the heading in Text52.
    ''' </summary>
    Public Sub Text43__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "Baza de calcul(RON) ................... Data suspendarii ......................... Data incetare susp...........................Zile lucratoare ...........    Zile calendaristice ............"
    End Sub

    Public Sub Text52__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "Perioade pentru care raporturile de munca sau de serviciu au fost suspendate pe perioada starii de urgenta/alerta-SOMAJ TEHNIC:"
    End Sub

    Public Sub Text45__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "Baza de calcul(RON) ................... Data suspendarii ......................... Data incetare susp...........................Zile lucratoare ...........    Zile calendaristice ............"
    End Sub

    Public Sub Text46__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "Baza de calcul(RON) ................... Data suspendarii ......................... Data incetare susp...........................Zile lucratoare ...........    Zile calendaristice ............"
    End Sub

    ''' <summary>
    ''' Same deferred page-number placeholder as Text50, for the second page's footer. It is
    ''' resolved by Text40_GetValue_End.
    ''' </summary>
    Public Sub Text40__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "#%#pagina {PageNumber} din {TotalPageCount}"
            e.StoreToPrinted = true
    End Sub

    ''' <summary>
    ''' Identical to Text50_GetValue_End. Both must produce the same format so the two footers read
    ''' alike.
    ''' </summary>
    Public Function Text40_GetValue_End(sender As StiComponent) As String
            Dim temp = "pagina " + ToString(sender, PageNumber, True) + " din " + ToString(sender, TotalPageCount, True)
            Text40_GetValue_End = temp
    End Function
    
    Public Sub Text41__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "(c) Northwind Apps          www.northwindapps.example"
    End Sub

    ''' <summary>
    ''' Runs when rendering ends, after TotalPageCount is final. It points each footer text at its
    ''' _End function so the stored placeholders are replaced with real page numbers. If this
    ''' handler does not run, the #%# placeholders are never resolved.
    ''' </summary>
    Public Sub ReportWordsToEnd__EndRender(sender As System.Object, e As System.EventArgs)
        ' Wrapping the function in StiGetValue lets the library call it for each printed copy of
        ' the component, so each page gets its own PageNumber.
        Text50.SetText(New StiGetValue(AddressOf Text50_GetValue_End))
        Text40.SetText(New StiGetValue(AddressOf Text40_GetValue_End))
    end Sub

End Class
