' Builds a monthly payroll-style report on a report base class: public string fields supplied by
' the caller fill the title, header and signature areas, and the wtbl data source supplies one row
' of values per employee line. The report engine calls each GetValue handler as it renders the
' matching text component and places the assigned e.Value on the page. The page header shows fixed
' column captions plus a few captions built from the string fields. Two condition handlers test
' var_an and can disable one header cell and one row cell together. The page footer's "page X of
' Y" text is rebuilt in the EndRender handler, once the total page count is known.
Imports System.Windows.Forms
Imports Stimulsoft.Report.CrossTab
Imports Stimulsoft.Report.Components.TextFormats
Partial Public Class StatCO
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' The string fields from var_pr_som to txtPens are read only inside the GetValue and condition
    ''' handlers below. They must therefore be set before rendering starts, since rendering is when
    ''' those handlers run.
    ''' </summary>
    Public var_pr_som As String
    Public txtSan As String
    Public var_lunaRO As String
    ''' <summary>
    ''' Both condition handlers parse var_an with CInt, so it must hold text that converts to an
    ''' integer; otherwise rendering stops with a conversion exception. Text2 also prints it as
    ''' text.
    ''' </summary>
    Public var_an As String
    Public var_densoc As String
    Public var_cf As String
    ''' <summary>
    ''' wSemnat1 to wSemnat4 (wSemnat4 is declared below wTitlu) are printed by Text154, Text45,
    ''' Text48 and Text64 in the order 1, 2, 3, 4.
    ''' </summary>
    Public wSemnat1 As String
    Public wSemnat2 As String
    Public wSemnat3 As String
    Public wTitlu As String
    Public wSemnat4 As String
    Public txtPens As String
    ''' <summary>
    ''' Component references are kept as fields so that handlers can use them directly. For example,
    ''' Text16 and similar handlers read their own TextFormat, and the EndRender handler replaces
    ''' Text50's value.
    ''' </summary>
    Public Page1 As Stimulsoft.Report.Components.StiPage
    Public ReportTitle1 As Stimulsoft.Report.Components.StiReportTitleBand
    Public Text2 As Stimulsoft.Report.Components.StiText
    Public Text46 As Stimulsoft.Report.Components.StiText
    Public Text27 As Stimulsoft.Report.Components.StiText
    Public Text47 As Stimulsoft.Report.Components.StiText
    Public PageFooter1 As Stimulsoft.Report.Components.StiPageFooterBand
    Public Text50 As Stimulsoft.Report.Components.StiText
    Public Text51 As Stimulsoft.Report.Components.StiText
    Public PageHeaderBand1 As Stimulsoft.Report.Components.StiPageHeaderBand
    Public Text3 As Stimulsoft.Report.Components.StiText
    Public Text4 As Stimulsoft.Report.Components.StiText
    Public Text5 As Stimulsoft.Report.Components.StiText
    Public Text7 As Stimulsoft.Report.Components.StiText
    Public Text8 As Stimulsoft.Report.Components.StiText
    Public Text9 As Stimulsoft.Report.Components.StiText
    Public Text10 As Stimulsoft.Report.Components.StiText
    Public Text11 As Stimulsoft.Report.Components.StiText
    Public Text12 As Stimulsoft.Report.Components.StiText
    Public Text13 As Stimulsoft.Report.Components.StiText
    Public Text14 As Stimulsoft.Report.Components.StiText
    Public Text19 As Stimulsoft.Report.Components.StiText
    Public Text20 As Stimulsoft.Report.Components.StiText
    Public Text21 As Stimulsoft.Report.Components.StiText
    Public Text22 As Stimulsoft.Report.Components.StiText
    Public Text23 As Stimulsoft.Report.Components.StiText
    Public Text24 As Stimulsoft.Report.Components.StiText
    Public Text25 As Stimulsoft.Report.Components.StiText
    Public Text32 As Stimulsoft.Report.Components.StiText
    Public Text69 As Stimulsoft.Report.Components.StiText
    Public Text70 As Stimulsoft.Report.Components.StiText
    Public Text52 As Stimulsoft.Report.Components.StiText
    Public Text53 As Stimulsoft.Report.Components.StiText
    Public Text54 As Stimulsoft.Report.Components.StiText
    Public Text55 As Stimulsoft.Report.Components.StiText
    Public Text56 As Stimulsoft.Report.Components.StiText
    Public Text57 As Stimulsoft.Report.Components.StiText
    Public Text58 As Stimulsoft.Report.Components.StiText
    Public HorizontalLine1 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive1 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive2 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive3 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive4 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive5 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive6 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive7 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive8 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive9 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive10 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive11 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public HorizontalLine2 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public EndPointPrimitive1 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive2 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive3 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive4 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive5 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive6 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive7 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive8 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive9 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive10 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive11 As Stimulsoft.Report.Components.StiEndPointPrimitive
    ''' <summary>
    ''' Data1 is declared next to the text fields filled by the handlers from Text26 to Text63, and
    ''' every one of those handlers reads the current row of wtbl.
    ''' </summary>
    Public Data1 As Stimulsoft.Report.Components.StiDataBand
    Public Text26 As Stimulsoft.Report.Components.StiText
    Public Text1 As Stimulsoft.Report.Components.StiText
    Public Text16 As Stimulsoft.Report.Components.StiText
    Public Text17 As Stimulsoft.Report.Components.StiText
    Public Text18 As Stimulsoft.Report.Components.StiText
    Public Text30 As Stimulsoft.Report.Components.StiText
    Public Text31 As Stimulsoft.Report.Components.StiText
    Public Text33 As Stimulsoft.Report.Components.StiText
    Public Text34 As Stimulsoft.Report.Components.StiText
    Public Text35 As Stimulsoft.Report.Components.StiText
    Public Text37 As Stimulsoft.Report.Components.StiText
    Public Text38 As Stimulsoft.Report.Components.StiText
    Public Text39 As Stimulsoft.Report.Components.StiText
    Public Text40 As Stimulsoft.Report.Components.StiText
    Public Text41 As Stimulsoft.Report.Components.StiText
    Public Text42 As Stimulsoft.Report.Components.StiText
    Public Text49 As Stimulsoft.Report.Components.StiText
    Public Text29 As Stimulsoft.Report.Components.StiText
    Public Text28 As Stimulsoft.Report.Components.StiText
    Public Text36 As Stimulsoft.Report.Components.StiText
    Public Text43 As Stimulsoft.Report.Components.StiText
    Public Text44 As Stimulsoft.Report.Components.StiText
    Public Text15 As Stimulsoft.Report.Components.StiText
    Public Text59 As Stimulsoft.Report.Components.StiText
    Public Text60 As Stimulsoft.Report.Components.StiText
    Public Text61 As Stimulsoft.Report.Components.StiText
    Public Text62 As Stimulsoft.Report.Components.StiText
    Public Text63 As Stimulsoft.Report.Components.StiText
    Public EndPointPrimitive14 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive15 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive16 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive17 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive18 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive20 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive21 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive22 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive23 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive24 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive26 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLine4 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLine3 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive17 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive18 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive15 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive14 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive20 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive21 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive22 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive23 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive24 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive26 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive16 As Stimulsoft.Report.Components.StiStartPointPrimitive
    ''' <summary>
    ''' The texts declared after ReportSummary1 (Text154, Text45, Text48, Text64) carry the four
    ''' signature strings.
    ''' </summary>
    Public ReportSummary1 As Stimulsoft.Report.Components.StiReportSummaryBand
    Public Text154 As Stimulsoft.Report.Components.StiText
    Public Text45 As Stimulsoft.Report.Components.StiText
    Public Text48 As Stimulsoft.Report.Components.StiText
    Public Text64 As Stimulsoft.Report.Components.StiText
    Public VerticalLine14 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine15 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine16 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine18 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine20 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine21 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine22 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine23 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine24 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine26 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine17 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine4 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine5 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine6 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine7 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine8 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine9 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine10 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine11 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine13 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public Page1_Watermark As Stimulsoft.Report.Components.StiWatermark
    Public StatCO_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings
    ''' <summary>
    ''' Every row-level handler reads a column from wtbl, so wtbl must be assigned before rendering;
    ''' a missing instance fails on the first data row.
    ''' </summary>
    Public wtbl As wtblDataSource

    ''' <summary>
    ''' Only builds the component tree. No handler runs until the report is rendered.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Produces " luna  &lt;month&gt; - &lt;year&gt; ": one leading space, two spaces after the
    ''' word and one trailing space. For example, var_lunaRO "3" and var_an "N" give " luna  3 - N
    ''' ".
    ''' </summary>
    Public Sub Text2__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = " luna  " & ToString(sender, var_lunaRO, True) & " - " & ToString(sender, var_an, True) & " "
    End Sub

    ''' <summary>
    ''' Prints var_densoc as given, with no prefix or formatting.
    ''' </summary>
    Public Sub Text46__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_densoc, True)
    End Sub

    ''' <summary>
    ''' The report title comes entirely from wTitlu, so a blank wTitlu leaves the title text empty.
    ''' </summary>
    Public Sub Text27__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wTitlu, True)
    End Sub

    ''' <summary>
    ''' Prefixes the fixed label "Cod fiscal : " to var_cf. Only the label is printed when var_cf is
    ''' empty.
    ''' </summary>
    Public Sub Text47__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cod fiscal : " & ToString(sender, var_cf, True)
    End Sub

    ''' <summary>
    ''' The value is a template with the "#%#" marker, and StoreToPrinted keeps it on the printed
    ''' component. TotalPageCount is not final while pages are still being produced, so the real
    ''' text is supplied later by Text50_GetValue_End through the EndRender handler.
    ''' </summary>
    Public Sub Text50__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#pagina {PageNumber} din {TotalPageCount}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Called after rendering has finished, when PageNumber and TotalPageCount are final for each
    ''' printed copy of Text50. For page 2 of a 5-page result it returns "pagina 2 din 5".
    ''' </summary>
    Public Function Text50_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As String

        result = "pagina " & ToString(sender, PageNumber, True) & " din " & ToString(sender, TotalPageCount, True)

        Return result
    End Function
    ''' <summary>
    ''' Fixed footer credit text, identical on every page.
    ''' </summary>
    Public Sub Text51__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "(c) Contoso Apps   www.contoso.example"
    End Sub

    ''' <summary>
    ''' The column captions from here to Text25 are constant strings. Their leading spaces only
    ''' shift the caption inside its box, so trimming them changes the layout but not the meaning.
    ''' </summary>
    Public Sub Text3__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Nr.crt."
    End Sub

    Public Sub Text4__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Marca"
    End Sub

    ''' <summary>
    ''' The six leading spaces indent the name caption in its wider column.
    ''' </summary>
    Public Sub Text5__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "      Nume si Prenume"
    End Sub

    Public Sub Text7__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Data incep."
    End Sub

    Public Sub Text8__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Data sfars."
    End Sub

    ''' <summary>
    ''' Caption for the column filled by Text28 from wtbl.PRIMA.
    ''' </summary>
    Public Sub Text9__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Prima CO"
    End Sub

    ''' <summary>
    ''' Caption for the column filled by Text29 from wtbl.SAL_INC.
    ''' </summary>
    Public Sub Text10__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "   Sal Inc."
    End Sub

    Public Sub Text11__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = " Sum.Vech."
    End Sub

    ''' <summary>
    ''' Caption for the column filled by Text31 from wtbl.NR_ZILE.
    ''' </summary>
    Public Sub Text12__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "   Nr.Zile"
    End Sub

    Public Sub Text13__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "  S.Sporuri"
    End Sub

    ''' <summary>
    ''' Caption for the column filled by Text34 from wtbl.IND_ZI.
    ''' </summary>
    Public Sub Text14__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Ind.Zilnica"
    End Sub

    Public Sub Text19__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Ven.Net"
    End Sub

    Public Sub Text20__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Deduceri"
    End Sub

    Public Sub Text21__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Ven.Imp"
    End Sub

    Public Sub Text22__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = " Impozit"
    End Sub

    ''' <summary>
    ''' Caption for the column filled by Text43 from wtbl.ALTE_RETINERI.
    ''' </summary>
    Public Sub Text23__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Retin.diverse"
    End Sub

    ''' <summary>
    ''' Caption for the column filled by Text44 from wtbl.REST_CALCULAT.
    ''' </summary>
    Public Sub Text24__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "  Rest Plata"
    End Sub

    Public Sub Text25__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Semnatura"
    End Sub

    ''' <summary>
    ''' When the integer value of var_an is above the threshold in the test, this applies red text,
    ''' a transparent fill, Arial 8 and no border, and then disables the component. Because of the
    ''' last step, the header cell is not shown for those years. For years at or below the
    ''' threshold, the handler changes nothing.
    ''' </summary>
    Private Sub Text32_Conditions(sender As Object, e As System.EventArgs)
        If CInt(var_an) > 2017 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            ' Setting Enabled to False is the step that removes the cell from output. The style
            ' changes above only matter if this line is removed.
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub



    ''' <summary>
    ''' Builds the header caption from var_pr_som with a percent sign. For example, var_pr_som "0.5"
    ''' gives "Som. 0.5%". Text32_Conditions can disable this cell, depending on var_an.
    ''' </summary>
    Public Sub Text32__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Som. " & ToString(sender, var_pr_som, True) & "%"
    End Sub
    ''' <summary>
    ''' The header caption comes from txtSan and is printed unchanged.
    ''' </summary>
    Public Sub Text69__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, txtSan, True)
    End Sub
    ''' <summary>
    ''' The header caption comes from txtPens and is printed unchanged.
    ''' </summary>
    Public Sub Text70__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, txtPens, True)
    End Sub

    ''' <summary>
    ''' The captions from Text52 to Text58 head the extra columns. Text53 to Text55 match Text61 to
    ''' Text63 (VEN_1 to VEN_3), and Text56 to Text58 match Text15, Text59 and Text60 (ZI_1 to
    ''' ZI_3).
    ''' </summary>
    Public Sub Text52__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Brut CO"
    End Sub

    Public Sub Text53__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Ven 1"
    End Sub

    Public Sub Text54__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Ven 2"
    End Sub

    Public Sub Text55__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Ven 3"
    End Sub

    Public Sub Text56__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Zile 1"
    End Sub

    Public Sub Text57__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Zile 2"
    End Sub

    Public Sub Text58__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Zile 3"
    End Sub

    ''' <summary>
    ''' Prints the NUME column of the current wtbl row.
    ''' </summary>
    Public Sub Text26__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.NUME, True)
    End Sub

    ''' <summary>
    ''' Line is the running row number, so the third row prints "3.". Text49 produces the same text.
    ''' </summary>
    Public Sub Text1__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Line, True) & "."
    End Sub

    ''' <summary>
    ''' The DATA_I value goes through CheckExcelValue, and Text16's own TextFormat then formats it.
    ''' Changing the format on the component changes how the start date prints.
    ''' </summary>
    Public Sub Text16__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text16.TextFormat.Format(CheckExcelValue(sender, wtbl.DATA_I))
    End Sub

    ''' <summary>
    ''' Prints the MARCA column of the current row, under the "Marca" caption.
    ''' </summary>
    Public Sub Text17__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.MARCA, True)
    End Sub

    ''' <summary>
    ''' Formats DATA_F the same way Text16 formats DATA_I, using Text18's TextFormat.
    ''' </summary>
    Public Sub Text18__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text18.TextFormat.Format(CheckExcelValue(sender, wtbl.DATA_F))
    End Sub

    ''' <summary>
    ''' The columns from here to Text41 are printed through ToString without a component-level
    ''' format, unlike the date, daily and tax columns.
    ''' </summary>
    Public Sub Text30__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.SUMA_VECHIME, True)
    End Sub

    Public Sub Text31__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.NR_ZILE, True)
    End Sub

    Public Sub Text33__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.SUMA_SPORURI, True)
    End Sub

    ''' <summary>
    ''' IND_ZI is formatted by Text34's TextFormat after CheckExcelValue, so its decimals follow
    ''' that component's format setting.
    ''' </summary>
    Public Sub Text34__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text34.TextFormat.Format(CheckExcelValue(sender, wtbl.IND_ZI))
    End Sub

    ''' <summary>
    ''' Prints the BRUT column of the current row.
    ''' </summary>
    Public Sub Text35__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.BRUT, True)
    End Sub

    ''' <summary>
    ''' PENSIE and SANATATE appear in the columns headed by txtPens and txtSan.
    ''' </summary>
    Public Sub Text37__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.PENSIE, True)
    End Sub

    Public Sub Text38__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.SANATATE, True)
    End Sub

    ''' <summary>
    ''' Prints the NET column of the current row.
    ''' </summary>
    Public Sub Text39__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.NET, True)
    End Sub

    ''' <summary>
    ''' DEDUCERE and VENIT_IMPOZ are printed unformatted.
    ''' </summary>
    Public Sub Text40__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.DEDUCERE, True)
    End Sub

    Public Sub Text41__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.VENIT_IMPOZ, True)
    End Sub

    ''' <summary>
    ''' The tax amount is formatted through Text42's TextFormat, like the other formatted money
    ''' columns.
    ''' </summary>
    Public Sub Text42__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text42.TextFormat.Format(CheckExcelValue(sender, wtbl.IMPOZIT))
    End Sub

    ''' <summary>
    ''' Same numbering as Text1, from Line, so both components show the same row number, such as
    ''' "7." on the seventh row.
    ''' </summary>
    Public Sub Text49__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Line, True) & "."
    End Sub

    ''' <summary>
    ''' Prints the SAL_INC column of the current row.
    ''' </summary>
    Public Sub Text29__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.SAL_INC, True)
    End Sub

    ''' <summary>
    ''' Prints the PRIMA column of the current row.
    ''' </summary>
    Public Sub Text28__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.PRIMA, True)
    End Sub
    ''' <summary>
    ''' Applies the same test and style changes as Text32_Conditions, here to the row cell Text36.
    ''' For years above the threshold, both the SOMAJ caption and every SOMAJ cell are disabled
    ''' together, so the header and rows stay aligned.
    ''' </summary>
    Private Sub Text36_Conditions(sender As Object, e As System.EventArgs)
        If CInt(var_an) > 2017 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Prints the SOMAJ column. Whether it appears depends on Text36_Conditions.
    ''' </summary>
    Public Sub Text36__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.SOMAJ, True)
    End Sub

    ''' <summary>
    ''' ALTE_RETINERI is formatted through Text43's TextFormat after CheckExcelValue.
    ''' </summary>
    Public Sub Text43__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text43.TextFormat.Format(CheckExcelValue(sender, wtbl.ALTE_RETINERI))
    End Sub

    ''' <summary>
    ''' The final amount REST_CALCULAT uses Text44's TextFormat, so changing that format changes how
    ''' every row's final amount prints.
    ''' </summary>
    Public Sub Text44__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text44.TextFormat.Format(CheckExcelValue(sender, wtbl.REST_CALCULAT))
    End Sub

    ''' <summary>
    ''' ZI_1 to ZI_3 fill Text15, Text59 and Text60, under the captions "Zile 1" to "Zile 3".
    ''' </summary>
    Public Sub Text15__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.ZI_1, True)
    End Sub

    Public Sub Text59__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.ZI_2, True)
    End Sub

    Public Sub Text60__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.ZI_3, True)
    End Sub

    ''' <summary>
    ''' VEN_1 to VEN_3 fill Text61 to Text63, under the captions "Ven 1" to "Ven 3".
    ''' </summary>
    Public Sub Text61__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.VEN_1, True)
    End Sub

    Public Sub Text62__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.VEN_2, True)
    End Sub

    Public Sub Text63__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.VEN_3, True)
    End Sub


    ''' <summary>
    ''' The four signature texts print wSemnat1 to wSemnat4 as given, so an unset field leaves its
    ''' place blank.
    ''' </summary>
    Public Sub Text154__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wSemnat1, True)
    End Sub

    Public Sub Text45__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wSemnat2, True)
    End Sub

    Public Sub Text48__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wSemnat3, True)
    End Sub

    Public Sub Text64__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wSemnat4, True)
    End Sub


    ''' <summary>
    ''' Runs when rendering ends and points Text50 at Text50_GetValue_End. Each printed copy of
    ''' Text50 that was kept through StoreToPrinted is then filled with its final page number and
    ''' the total page count.
    ''' </summary>
    Public Sub StatCOWordsToEnd__EndRender(sender As Object, e As System.EventArgs)
        Text50.SetText(AddressOf Text50_GetValue_End)
    End Sub

End Class
