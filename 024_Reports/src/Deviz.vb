' Supplies the text of each component in a Stimulsoft report. The class derives from StiReport.
' Its public String, Decimal, Boolean and Image fields hold values that the handlers here only
' read and never assign, and the typed fields wBC, wMAN, wDE and wMatC hold its data sources. Each
' handler is named after a component and sets e.Value in one of three ways: it returns a fixed
' literal, reads a single host field, or reads a column of the current wDE or wBC row. Because
' every handler reads its source when it is evaluated, the fields and data must be in place before
' rendering starts. The page counter is the only value filled in later: its handler stores a
' placeholder, and Text50_GetValue_End builds the final text once the page total is known.
Imports System.Collections.Generic
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Events
Imports System
Imports Stimulsoft.Report.Print
Partial Public Class Deviz
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' These fields are public so code outside the class can assign them. Of this group, the
    ''' handlers below read var_densoc, var_codfiscal, var_adresa and var_registru at evaluation
    ''' time. A value changed after rendering has started only affects texts evaluated after the
    ''' change.
    ''' </summary>
    Public var_lunaRO, var_an, var_densoc, var_perioada, var_titlu, var_DenGest, var_codfiscal, var_registru, var_adresa As String
    ''' <summary>
    ''' Decimal fields start at 0, Boolean fields at False, and String and Image fields at Nothing
    ''' until they are assigned. Anything printed from them before assignment shows those defaults.
    ''' </summary>
    Public wTOTm, wTOTb As Decimal
    Public wCotaTVA As Decimal
    Public var_LocJud As String
    Public varBeldeDorSubsol As String
    Public wVizMatC As Boolean
    Public verSefSEC, varMec, varTXTExecu As String
    Public wSIGLAImg As Image
    Public wTOTb_CUTVA As Decimal
    Public wlnGar1 As String
    ''' <summary>
    ''' Read by Text22__GetValue each time Text22 is evaluated, in the same way as the var_ fields
    ''' above.
    ''' </summary>
    Public vDenDev As String

    ''' <summary>
    ''' Component fields let a handler reach its component by name. Text75, Text76, Text23 and
    ''' Text18 are dereferenced for their TextFormat, so those four must be assigned before their
    ''' handlers run.
    ''' </summary>
    Public Page1 As StiPage
    Public ReportTitle1 As StiReportTitleBand
    Public pnlVehic As StiPanel
    Public Text25 As StiText
    Public Text17 As StiText
    Public Text27 As StiText
    Public Text29 As StiText
    Public Text30 As StiText
    Public Text31 As StiText
    Public Text32 As StiText
    Public Text33 As StiText
    Public Text71 As StiText
    Public Text72 As StiText
    Public Text73 As StiText
    Public Text74 As StiText
    Public Text75 As StiText
    Public Text76 As StiText
    ''' <summary>
    ''' In Stimulsoft, a line or rectangle primitive is anchored by a start point and an end point
    ''' primitive. The two points may sit in different bands, which lets a vertical line stretch
    ''' across everything rendered between them. Renaming or removing one half of a pair detaches
    ''' the line.
    ''' </summary>
    Public StartPointPrimitive7 As StiStartPointPrimitive
    Public EndPointPrimitive7 As StiEndPointPrimitive
    Public Text46 As StiText
    Public Text23 As StiText
    Public Text10 As StiText
    Public Text19 As StiText
    Public Text14 As StiText
    Public Text5 As StiText
    Public Text7 As StiText
    Public Text8 As StiText
    Public Text9 As StiText
    Public Text21 As StiText
    Public Text22 As StiText
    Public txtVeh As StiText
    Public Text67 As StiText
    Public Text68 As StiText
    Public Text69 As StiText
    Public Text70 As StiText
    Public Text89 As StiText
    Public Text4 As StiText
    Public Text77 As StiText
    Public Text78 As StiText
    Public Text79 As StiText
    Public PageFooter1 As StiPageFooterBand
    Public Text50 As StiText
    Public Text51 As StiText
    Public GroupHeaderBand1 As StiGroupHeaderBand
    Public Text11 As StiText
    Public Text20 As StiText
    Public Text26 As StiText
    Public Text15 As StiText
    Public Text2 As StiText
    Public StartPointPrimitive27 As StiStartPointPrimitive
    Public EndPointPrimitive17 As StiEndPointPrimitive
    Public StartPointPrimitive45 As StiStartPointPrimitive
    Public StartPointPrimitive47 As StiStartPointPrimitive
    Public EndPointPrimitive23 As StiEndPointPrimitive
    Public StartPointPrimitive49 As StiStartPointPrimitive
    Public EndPointPrimitive21 As StiEndPointPrimitive
    Public StartPointPrimitive2 As StiStartPointPrimitive
    Public StartPointPrimitive18 As StiStartPointPrimitive
    Public HorizontalLine8 As StiHorizontalLinePrimitive
    Public EndPointPrimitive25 As StiEndPointPrimitive
    Public EndPointPrimitive2 As StiEndPointPrimitive
    Public EndPointPrimitive16 As StiEndPointPrimitive
    Public HorizontalLine3 As StiHorizontalLinePrimitive
    Public Data1 As StiDataBand
    Public Text18 As StiText
    Public Text12 As StiText
    Public Text61 As StiText
    Public Text38 As StiText
    Public Text40 As StiText
    Public EndPointPrimitive27 As StiEndPointPrimitive
    Public EndPointPrimitive36 As StiEndPointPrimitive
    Public EndPointPrimitive37 As StiEndPointPrimitive
    Public EndPointPrimitive45 As StiEndPointPrimitive
    Public EndPointPrimitive46 As StiEndPointPrimitive
    Public EndPointPrimitive47 As StiEndPointPrimitive
    Public EndPointPrimitive48 As StiEndPointPrimitive
    Public EndPointPrimitive49 As StiEndPointPrimitive
    Public EndPointPrimitive50 As StiEndPointPrimitive
    Public EndPointPrimitive3 As StiEndPointPrimitive
    Public EndPointPrimitive9 As StiEndPointPrimitive
    Public EndPointPrimitive10 As StiEndPointPrimitive
    Public EndPointPrimitive19 As StiEndPointPrimitive
    Public EndPointPrimitive6 As StiEndPointPrimitive
    Public EndPointPrimitive5 As StiEndPointPrimitive
    Public StartPointPrimitive5 As StiStartPointPrimitive
    Public StartPointPrimitive3 As StiStartPointPrimitive
    Public StartPointPrimitive9 As StiStartPointPrimitive
    Public StartPointPrimitive10 As StiStartPointPrimitive
    Public StartPointPrimitive28 As StiStartPointPrimitive
    Public StartPointPrimitive6 As StiStartPointPrimitive
    Public HorizontalLinePrimitive1 As StiHorizontalLinePrimitive
    Public GroupFooter1 As StiGroupFooterBand
    Public Text1 As StiText
    Public Text13 As StiText
    ''' <summary>
    ''' Decimal sum services paired by the _Sum suffix with Text13 and Text16. Text53_Sum and
    ''' Text54_Sum below do the same for Text53 and Text54, so each of these four texts can show a
    ''' total accumulated over the rows of its group.
    ''' </summary>
    Public Text13_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text16 As StiText
    Public Text16_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text34 As StiText
    Public HorizontalLine2 As StiHorizontalLinePrimitive
    Public GroupHeaderBand3 As StiGroupHeaderBand
    Public Text41 As StiText
    Public Text42 As StiText
    Public Text80 As StiText
    Public Text81 As StiText
    Public Text82 As StiText
    Public HorizontalLinePrimitive2 As StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive6 As StiHorizontalLinePrimitive
    Public StartPointPrimitive32 As StiStartPointPrimitive
    Public EndPointPrimitive26 As StiEndPointPrimitive
    Public StartPointPrimitive33 As StiStartPointPrimitive
    Public EndPointPrimitive29 As StiEndPointPrimitive
    Public StartPointPrimitive34 As StiStartPointPrimitive
    Public EndPointPrimitive30 As StiEndPointPrimitive
    Public StartPointPrimitive35 As StiStartPointPrimitive
    Public EndPointPrimitive31 As StiEndPointPrimitive
    Public StartPointPrimitive37 As StiStartPointPrimitive
    Public EndPointPrimitive32 As StiEndPointPrimitive
    Public StartPointPrimitive38 As StiStartPointPrimitive
    Public EndPointPrimitive33 As StiEndPointPrimitive
    Public DataBand2 As StiDataBand
    Public Text83 As StiText
    Public Text84 As StiText
    Public Text86 As StiText
    Public Text87 As StiText
    Public HorizontalLinePrimitive7 As StiHorizontalLinePrimitive
    Public StartPointPrimitive39 As StiStartPointPrimitive
    Public EndPointPrimitive34 As StiEndPointPrimitive
    Public StartPointPrimitive40 As StiStartPointPrimitive
    Public EndPointPrimitive35 As StiEndPointPrimitive
    Public StartPointPrimitive41 As StiStartPointPrimitive
    Public EndPointPrimitive38 As StiEndPointPrimitive
    Public StartPointPrimitive42 As StiStartPointPrimitive
    Public EndPointPrimitive39 As StiEndPointPrimitive
    Public StartPointPrimitive43 As StiStartPointPrimitive
    Public EndPointPrimitive40 As StiEndPointPrimitive
    Public StartPointPrimitive44 As StiStartPointPrimitive
    Public EndPointPrimitive41 As StiEndPointPrimitive
    Public GroupFooterBand2 As StiGroupFooterBand
    Public GroupHeaderBand2 As StiGroupHeaderBand
    Public Text56 As StiText
    Public Text57 As StiText
    Public Text58 As StiText
    Public Text59 As StiText
    Public Text60 As StiText
    Public HorizontalLinePrimitive4 As StiHorizontalLinePrimitive
    Public StartPointPrimitive1 As StiStartPointPrimitive
    Public EndPointPrimitive1 As StiEndPointPrimitive
    Public StartPointPrimitive4 As StiStartPointPrimitive
    Public EndPointPrimitive4 As StiEndPointPrimitive
    Public StartPointPrimitive8 As StiStartPointPrimitive
    Public EndPointPrimitive8 As StiEndPointPrimitive
    Public StartPointPrimitive11 As StiStartPointPrimitive
    Public EndPointPrimitive11 As StiEndPointPrimitive
    Public StartPointPrimitive12 As StiStartPointPrimitive
    Public EndPointPrimitive12 As StiEndPointPrimitive
    Public StartPointPrimitive13 As StiStartPointPrimitive
    Public EndPointPrimitive13 As StiEndPointPrimitive
    Public HorizontalLinePrimitive3 As StiHorizontalLinePrimitive
    Public DataBand1 As StiDataBand
    Public Text36 As StiText
    Public Text37 As StiText
    Public Text62 As StiText
    Public Text63 As StiText
    Public Text64 As StiText
    Public HorizontalLinePrimitive5 As StiHorizontalLinePrimitive
    Public EndPointPrimitive14 As StiEndPointPrimitive
    Public EndPointPrimitive15 As StiEndPointPrimitive
    Public EndPointPrimitive18 As StiEndPointPrimitive
    Public EndPointPrimitive20 As StiEndPointPrimitive
    Public EndPointPrimitive22 As StiEndPointPrimitive
    Public EndPointPrimitive24 As StiEndPointPrimitive
    Public StartPointPrimitive14 As StiStartPointPrimitive
    Public StartPointPrimitive15 As StiStartPointPrimitive
    Public StartPointPrimitive19 As StiStartPointPrimitive
    Public StartPointPrimitive29 As StiStartPointPrimitive
    Public StartPointPrimitive30 As StiStartPointPrimitive
    Public StartPointPrimitive31 As StiStartPointPrimitive
    Public GroupFooterBand1 As StiGroupFooterBand
    Public Text52 As StiText
    Public Text53 As StiText
    Public Text53_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text54 As StiText
    Public Text54_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text55 As StiText
    Public ReportSummary1 As StiReportSummaryBand
    Public Text3 As StiText
    Public Text6 As StiText
    Public Text24 As StiText
    Public Text35 As StiText
    Public lblSefSec As StiText
    Public Text44 As StiText
    Public lblExp1 As StiText
    Public lblExp3 As StiText
    Public Text49 As StiText
    Public Text65 As StiText
    Public Text66 As StiText
    Public Image2 As StiImage
    Public Text88 As StiText
    Public Text85 As StiText
    Public Text28 As StiText
    Public Text39 As StiText
    Public Text43 As StiText
    Public HorizontalLine1 As StiHorizontalLinePrimitive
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
    Public VerticalLine21 As StiVerticalLinePrimitive
    Public VerticalLine23 As StiVerticalLinePrimitive
    Public VerticalLine25 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive1 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive6 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive9 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive10 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive17 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive2 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive3 As StiVerticalLinePrimitive
    Public RectanglePrimitive1 As StiRectanglePrimitive
    Public VerticalLinePrimitive4 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive5 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive7 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive8 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive11 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive12 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive13 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive14 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive15 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive16 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive18 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive19 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive20 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive21 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive22 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive23 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive24 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive25 As StiVerticalLinePrimitive
    Public EndPointPrimitive28 As StiEndPointPrimitive
    Public VerticalLinePrimitive26 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive27 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive28 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive29 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive30 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive31 As StiVerticalLinePrimitive
    Public Page1_Watermark As StiWatermark
    Public Deviz_PrinterSettings As StiPrinterSettings
    ''' <summary>
    ''' Typed data sources. A column property such as wDE.NRMAS or wBC.CANTITATE yields the value of
    ''' the row the engine is positioned on. The same handler therefore gives a different result on
    ''' each row of a data band.
    ''' </summary>
    Public wBC As wBCDataSource
    Public wMAN As wMANDataSource
    Public wDE As wDEDataSource
    Public wMatC As wMatCDataSource

    ''' <summary>
    ''' InitializeComponent runs before anything else. The component and data-source fields that the
    ''' handlers dereference, such as Text75 and wDE, are Nothing until they are assigned, so the
    ''' report can't be rendered before construction completes.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Reads wDE.NRMAS from the current row and converts it with the inherited ToString, passing
    ''' the component as sender. Text71 to Text74, Text68, Text70, Text89 and Text77 to Text79
    ''' follow the same pattern, each with its own wDE column.
    ''' </summary>
    Public Sub Text25__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = ToString(sender, wDE.NRMAS, True)
    End Sub

    ''' <summary>
    ''' Constant label whose literal is the whole printed text, so changing the wording means
    ''' editing this string. Text27, Text29 to Text33, Text5, Text7 to Text9, Text21, txtVeh,
    ''' Text67, Text69 and Text11 are labels of the same kind.
    ''' </summary>
    Public Sub Text17__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "MARCA SI MODEL :"
    End Sub

    Public Sub Text27__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "NR.INMATRICULARE :"
    End Sub

    Public Sub Text29__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "SERIE SASIU :"
    End Sub

    Public Sub Text30__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "SERIE MOTOR :"
    End Sub

    Public Sub Text31__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "CULOARE :"
    End Sub

    Public Sub Text32__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "DATA INTRARII :"
    End Sub

    Public Sub Text33__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "KM LA BORD :"
    End Sub

    Public Sub Text71__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = ToString(sender, wDE.MARCA, True)
    End Sub

    Public Sub Text72__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = ToString(sender, wDE.SERIES, True)
    End Sub

    Public Sub Text73__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = ToString(sender, wDE.SERIEM, True)
    End Sub

    Public Sub Text74__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = ToString(sender, wDE.CULOARE, True)
    End Sub

    ''' <summary>
    ''' Unlike the ToString handlers, this one passes sender and the raw wDE.DATAINTR value to
    ''' CheckExcelValue and then formats the result through Text75.TextFormat. The printed form
    ''' therefore follows whatever format Text75 carries, and changing the pattern means changing
    ''' that format rather than this line. Text76 and Text23 use the same two steps for wDE.NRKMB
    ''' and wDE.DATA.
    ''' </summary>
    Public Sub Text75__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = Text75.TextFormat.Format(CheckExcelValue(sender, wDE.DATAINTR))
    End Sub

    Public Sub Text76__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = Text76.TextFormat.Format(CheckExcelValue(sender, wDE.NRKMB))
    End Sub

    ''' <summary>
    ''' Host-field value rather than a row value: var_densoc prints the same on every row and page.
    ''' Text10, Text19, Text14, Text4 and Text22 do the same with var_codfiscal, var_adresa,
    ''' var_registru, var_LocJud and vDenDev.
    ''' </summary>
    Public Sub Text46__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = ToString(sender, var_densoc, True)
    End Sub

    Public Sub Text23__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = Text23.TextFormat.Format(CheckExcelValue(sender, wDE.DATA))
    End Sub

    Public Sub Text10__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = ToString(sender, var_codfiscal, True)
    End Sub

    Public Sub Text19__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = ToString(sender, var_adresa, True)
    End Sub

    Public Sub Text14__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = ToString(sender, var_registru, True)
    End Sub

    Public Sub Text5__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "CUI/CNP:"
    End Sub

    Public Sub Text7__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "CLIENT:"
    End Sub

    Public Sub Text8__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "ADRESA:"
    End Sub

    Public Sub Text9__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "BANCA:"
    End Sub

    Public Sub Text21__GetValue(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
        e.Value = "CONT:"
    End Sub


    Public Sub Text22__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vDenDev, True)
    End Sub


    Public Sub txtVeh__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "VEHICUL:"
    End Sub


    Public Sub Text67__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Data:"
    End Sub


    Public Sub Text68__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wDE.NUMAR, True)
    End Sub


    Public Sub Text69__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Numar:"
    End Sub


    Public Sub Text70__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wDE.DEN_CF, True)
    End Sub

    Public Sub Text89__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wDE.CIF, True)
    End Sub


    Public Sub Text4__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_LocJud, True)
    End Sub


    Public Sub Text77__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wDE.ADRESA, True)
    End Sub


    Public Sub Text78__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wDE.BANCA, True)
    End Sub


    Public Sub Text79__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wDE.CONT, True)
    End Sub

    ''' <summary>
    ''' The value returned here is a placeholder. The #%# marker, together with StoreToPrinted,
    ''' keeps the component so that Text50_GetValue_End can fill it after rendering, because
    ''' TotalPageCount is only final once every page exists. The text after the marker mirrors the
    ''' expression that the end method rebuilds.
    ''' </summary>
    Public Sub Text50__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = _
        "#%#" & _
        "pagina {PageNumber}/{TotalPageCount}"
        ' Marks the rendered component to be kept for the end-of-render pass. This flag and the
        ' #%# prefix above work as a pair for the deferred page counter.
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Builds the final page-counter text by joining the literal, the inherited PageNumber, a slash
    ''' and TotalPageCount, each number converted with ToString for the component in sender. For the
    ''' second page of a five-page document the result is "pagina 2/5". If the wording changes, the
    ''' placeholder text in Text50__GetValue should be changed to match.
    ''' </summary>
    Public Function Text50_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As String

        '#%#pagina {PageNumber}/{TotalPageCount}

        result = _
            "pagina " & _
             ToString(sender, PageNumber, True) & "/" & _
             ToString(sender, TotalPageCount, True)

        Return result
    End Function

    Public Sub Text51__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The footer line comes from varBeldeDorSubsol, which the caller sets. The same text appears
        ' on every page because it sits in the page footer band.
        e.Value = ToString(sender, varBeldeDorSubsol, True)
    End Sub


    Public Sub Text11__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "COD"
    End Sub


#Region "//Material"
    ''' <summary>
    ''' Chr(13) &amp; Chr(10) appends a carriage return and line feed, so this header text ends with
    ''' a line break and has an empty second line after the word. The other column headers in this
    ''' region have no trailing break.
    ''' </summary>
    Public Sub Text20__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = _
        "MATERIALE" & Chr(13) & Chr(10)
    End Sub

    Public Sub Text26__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "PRET"
    End Sub

    Public Sub Text15__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "CANTITATE"
    End Sub

    Public Sub Text2__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "VALOARE"
    End Sub


    ''' <summary>
    ''' Quantity of the current wBC row. It passes through CheckExcelValue and then
    ''' Text18.TextFormat, so the number of decimals and the separators shown are decided by that
    ''' format, not by this handler.
    ''' </summary>
    Public Sub Text18__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text18.TextFormat.Format(CheckExcelValue(sender, wBC.CANTITATE))
    End Sub

    ''' <summary>
    ''' Text12 and Text61 both read the current wBC row, DENUMIRE and ID respectively, while Text18
    ''' reads CANTITATE. Because all three read the same row, their values stay aligned on each line
    ''' that the band prints.
    ''' </summary>
    Public Sub Text12__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wBC.DENUMIRE, True)
    End Sub

    Public Sub Text61__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wBC.ID, True)
    End Sub

#End Region

End Class
