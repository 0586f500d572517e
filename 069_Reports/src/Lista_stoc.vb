' Builds a Stimulsoft report that lists the rows of wtbl in the Data1 band, grouped by CONT_SUMA
' and, within that, by DENUMIRE joined with ID_CF. The title, page header and column captions come
' from public string fields that the caller fills in before rendering. Each row shows the
' document's dates, its day counts, SUMA, S_PLIN, their difference and the S1 to S4 amounts. Group
' footers print running Sum totals of the same columns. Page numbers and totals are first stored
' as "#%#" expression placeholders with StoreToPrinted set, and the matching _GetValue_End method
' supplies their final formatted text.
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Dictionary
Imports Stimulsoft.Report.Print
Imports System

Partial Public Class Lista_stoc
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' The public fields from here to varTitl2 carry no data-source values; they are read only by
    ''' the GetValue handlers below, so the caller must assign them before the report renders.
    ''' </summary>
    Public var_lunaRO As String
    Public var_an As String
    Public var_cf As String
    ''' <summary>
    ''' var_densoc is printed on its own by Text46; var_cf is printed by Text47 after the "Cod
    ''' fiscal : " prefix.
    ''' </summary>
    Public var_densoc As String
    ''' <summary>
    ''' vard is appended at the end of the Text7 title line, after varTitlCF.
    ''' </summary>
    Public vard As String
    Public wversDemo As Integer
    Public varTitlCF As String
    ''' <summary>
    ''' w_dataOra is printed verbatim by Text43.
    ''' </summary>
    Public w_dataOra As String

    ''' <summary>
    ''' LBL1 to LBL4 are the captions of four page-header columns (Text19, Text20, Text21 and
    ''' Text22), so the caller decides what those headers say, while the other captions are fixed
    ''' strings.
    ''' </summary>
    Public LBL1 As String
    Public LBL2 As String
    Public LBL3 As String
    Public LBL4 As String

    ''' <summary>
    ''' varAchit is printed by Text26 in the page header, and varTitl2 by Text61 in the report
    ''' title.
    ''' </summary>
    Public varAchit As String
    Public varTitl2 As String

    Public Page1 As StiPage
    Public ReportTitle1 As StiReportTitleBand
    Public Text7 As StiText
    Public Text43 As StiText
    Public Text46 As StiText
    Public Text47 As StiText
    Public Text61 As StiText
    Public PageFooter1 As StiPageFooterBand
    Public Text44 As StiText
    Public Text45 As StiText
    Public PageHeader1 As StiPageHeaderBand
    Public Text5 As StiText
    Public Text2 As StiText
    Public Text19 As StiText
    Public Text20 As StiText
    Public Text21 As StiText
    Public Text42 As StiText
    Public Text26 As StiText
    Public Text3 As StiText
    Public Text4 As StiText
    Public Text18 As StiText
    Public Text22 As StiText
    Public Text59 As StiText
    Public StartPointPrimitive2 As StiStartPointPrimitive
    Public EndPointPrimitive2 As StiEndPointPrimitive
    Public StartPointPrimitive3 As StiStartPointPrimitive
    Public EndPointPrimitive3 As StiEndPointPrimitive
    Public StartPointPrimitive4 As StiStartPointPrimitive
    Public EndPointPrimitive4 As StiEndPointPrimitive
    Public StartPointPrimitive5 As StiStartPointPrimitive
    Public EndPointPrimitive5 As StiEndPointPrimitive
    Public StartPointPrimitive1 As StiStartPointPrimitive
    Public EndPointPrimitive1 As StiEndPointPrimitive
    Public StartPointPrimitive6 As StiStartPointPrimitive
    Public EndPointPrimitive6 As StiEndPointPrimitive
    Public StartPointPrimitive7 As StiStartPointPrimitive
    Public EndPointPrimitive7 As StiEndPointPrimitive
    Public StartPointPrimitive8 As StiStartPointPrimitive
    Public EndPointPrimitive8 As StiEndPointPrimitive
    Public StartPointPrimitive9 As StiStartPointPrimitive
    Public EndPointPrimitive9 As StiEndPointPrimitive
    Public StartPointPrimitive11 As StiStartPointPrimitive
    Public EndPointPrimitive11 As StiEndPointPrimitive
    Public StartPointPrimitive10 As StiStartPointPrimitive
    Public EndPointPrimitive10 As StiEndPointPrimitive
    Public StartPointPrimitive12 As StiStartPointPrimitive
    Public EndPointPrimitive12 As StiEndPointPrimitive
    Public GroupHeader2 As StiGroupHeaderBand
    Public Text14 As StiText
    Public Text34 As StiText
    Public GroupHeader1 As StiGroupHeaderBand
    Public Text11 As StiText
    Public Text15 As StiText
    Public HorizontalLinePrimitive2 As StiHorizontalLinePrimitive
    ''' <summary>
    ''' Data1 is the band named in every "Sum(Data1,...)" expression below, so each footer total
    ''' sums only the rows this band prints.
    ''' </summary>
    Public Data1 As StiDataBand
    Public Text9 As StiText
    Public Text24 As StiText
    Public Text27 As StiText
    Public Text49 As StiText
    Public Text41 As StiText
    Public Text28 As StiText
    Public Text1 As StiText
    Public Text39 As StiText
    Public Text8 As StiText
    Public Text23 As StiText
    Public Text25 As StiText
    Public Text60 As StiText
    Public GroupFooter1 As StiGroupFooterBand
    Public Text12 As StiText
    Public Text13 As StiText
    Public Text51 As StiText
    ''' <summary>
    ''' Each TextN_Sum aggregate is paired with TextN and is read only by that component's
    ''' TextN_GetValue_End method.
    ''' </summary>
    Public Text51_Sum As StiSumDecimalFunctionService
    Public Text36 As StiText
    Public Text36_Sum As StiSumDecimalFunctionService
    Public Text37 As StiText
    Public Text37_Sum As StiSumDecimalFunctionService
    Public Text38 As StiText
    Public Text38_Sum As StiSumDecimalFunctionService
    Public Text48 As StiText
    Public Text48_Sum As StiSumDecimalFunctionService
    Public Text30 As StiText
    Public Text30_Sum As StiSumDecimalFunctionService
    Public Text55 As StiText
    Public Text55_Sum As StiSumDecimalFunctionService
    Public HorizontalLinePrimitive1 As StiHorizontalLinePrimitive
    Public GroupFooter2 As StiGroupFooterBand
    Public Text16 As StiText
    Public Text17 As StiText
    Public Text53 As StiText
    Public Text53_Sum As StiSumDecimalFunctionService
    Public Text6 As StiText
    Public Text6_Sum As StiSumDecimalFunctionService
    Public Text10 As StiText
    Public Text10_Sum As StiSumDecimalFunctionService
    Public Text29 As StiText
    Public Text29_Sum As StiSumDecimalFunctionService
    Public Text50 As StiText
    Public Text50_Sum As StiSumDecimalFunctionService
    Public Text35 As StiText
    Public Text35_Sum As StiSumDecimalFunctionService
    Public Text56 As StiText
    Public Text56_Sum As StiSumDecimalFunctionService
    Public ReportSummary1 As StiReportSummaryBand
    Public Text58 As StiText
    Public Text58_Sum As StiSumDecimalFunctionService
    Public Text31 As StiText
    Public Text31_Sum As StiSumDecimalFunctionService
    Public Text32 As StiText
    Public Text32_Sum As StiSumDecimalFunctionService
    Public Text33 As StiText
    Public Text33_Sum As StiSumDecimalFunctionService
    Public Text52 As StiText
    Public Text52_Sum As StiSumDecimalFunctionService
    Public Text40 As StiText
    Public Text40_Sum As StiSumDecimalFunctionService
    Public Text57 As StiText
    Public Text57_Sum As StiSumDecimalFunctionService
    Public Text54 As StiText
    Public Rectangle1 As StiRectanglePrimitive
    Public VerticalLine1 As StiVerticalLinePrimitive
    Public VerticalLine2 As StiVerticalLinePrimitive
    Public VerticalLine3 As StiVerticalLinePrimitive
    Public VerticalLine4 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive1 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive2 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive3 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive4 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive6 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive5 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive7 As StiVerticalLinePrimitive
    Public Page1_Watermark As StiWatermark
    Public Lista_scadentar_PrinterSettings As StiPrinterSettings
    ''' <summary>
    ''' wtbl is the row source; each handler that reads wtbl.X gets the value of X in the row being
    ''' printed at that moment.
    ''' </summary>
    Public wtbl As wtblDataSource

    ''' <summary>
    ''' Handlers below use component fields such as Text24.TextFormat and Text51_Sum, so the report
    ''' is built through this constructor, which runs InitializeComponent before returning.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Builds the title from two caller fields. For example, with varTitlCF = "A" and vard = "B"
    ''' the text is "SCADENTAR A la  B", with two spaces before the second value.
    ''' </summary>
    Public Sub Text7__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "SCADENTAR " & Me.ToString(sender, Me.varTitlCF, True) & " la  " & Me.ToString(sender, Me.vard, True)
    End Sub

    Public Sub Text43__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.w_dataOra, True)
    End Sub

    Public Sub Text46__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.var_densoc, True)
    End Sub

    Public Sub Text47__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cod fiscal : " & Me.ToString(sender, Me.var_cf, True)
    End Sub

    Public Sub Text61__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.varTitl2, True)
    End Sub


    ''' <summary>
    ''' The page count is not known while pages are being built, so this stores a "#%#" placeholder
    ''' expression and sets StoreToPrinted; Text44_GetValue_End produces the real text afterwards.
    ''' </summary>
    Public Sub Text44__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#pagina {PageNumber} din {TotalPageCount}"
        e.StoreToPrinted = True
    End Sub
    'Override Value (Expression) - End
    Public Function Text44_GetValue_End(ByVal sender As StiComponent) As String
        ' PageNumber and TotalPageCount are read at the end of rendering. On page 2 of 5 this
        ' gives "pagina 2 din 5".
        Dim text As String = "pagina " & Me.ToString(sender, Me.PageNumber, True) & " din " & Me.ToString(sender, Me.TotalPageCount, True)

        Return text
    End Function

    Public Sub Text45__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' A fixed footer string; the trailing ChrW(13) & ChrW(10) ends it with a carriage return
        ' and line feed.
        e.Value = "(c) Nordvale S.R.L.   www.nordvale.example" & ChrW(13) & ChrW(10)
    End Sub

    ''' <summary>
    ''' Text5 through Text59 in the page header are column captions; the fixed ones are literals,
    ''' and the rest come from LBL1 to LBL4 and varAchit.
    ''' </summary>
    Public Sub Text5__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Numar doc."
    End Sub

    Public Sub Text2__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Zile scad."
    End Sub

    Public Sub Text19__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.LBL1, True)
    End Sub

    Public Sub Text20__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.LBL2, True)
    End Sub

    Public Sub Text21__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.LBL3, True)
    End Sub

    Public Sub Text42__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "De achitat"
    End Sub

    Public Sub Text26__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.varAchit, True)
    End Sub

    Public Sub Text3__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Valoare"
    End Sub

    Public Sub Text4__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Data"
    End Sub

    Public Sub Text18__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Data scad."
    End Sub

    Public Sub Text22__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.LBL4, True)
    End Sub

    Public Sub Text59__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Z.Intarz"
    End Sub

    ''' <summary>
    ''' Group condition for the account group: a new group starts each time CONT_SUMA differs from
    ''' the previous row's value, so rows must arrive ordered by CONT_SUMA or one account is split
    ''' into several groups.
    ''' </summary>
    Public Sub GroupHeader2__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        e.Value = wtbl.CONT_SUMA
    End Sub

    Public Sub Text14__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "CONT : "
    End Sub

    ''' <summary>
    ''' Text34 repeats the CONT_SUMA value that opened the group, after the "CONT : " caption in
    ''' Text14.
    ''' </summary>
    Public Sub Text34__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, wtbl.CONT_SUMA, True)
    End Sub

    ''' <summary>
    ''' Group condition for the second group: DENUMIRE and ID_CF are joined into one string, so the
    ''' group breaks when either one changes. For example, DENUMIRE "ABC" with ID_CF 12 gives
    ''' "ABC12". Rows must be ordered by this pair within each account.
    ''' </summary>
    Public Sub GroupHeader1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        e.Value = wtbl.DENUMIRE & wtbl.ID_CF.ToString
    End Sub

    Public Sub Text11__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, wtbl.DENUMIRE, True)
    End Sub

    Public Sub Text15__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, wtbl.ID_CF, True)
    End Sub

    ''' <summary>
    ''' The document number is converted with Me.ToString only, without the component's TextFormat
    ''' that the date and amount cells below apply.
    ''' </summary>
    Public Sub Text9__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, wtbl.NUMAR, True)
    End Sub

    ''' <summary>
    ''' Row cells from here on pass the column value through CheckExcelValue and then through the
    ''' component's own TextFormat, so date and number layout is controlled by each component's
    ''' format rather than by this code.
    ''' </summary>
    Public Sub Text24__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text24.TextFormat.Format(Me.CheckExcelValue(sender, wtbl.DATAS))
    End Sub

    Public Sub Text27__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text27.TextFormat.Format(Me.CheckExcelValue(sender, wtbl.ZILE_SCADENTE))
    End Sub

    Public Sub Text49__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text49.TextFormat.Format(Me.CheckExcelValue(sender, wtbl.DATA))
    End Sub

    ''' <summary>
    ''' Shows SUMA minus S_PLIN for the row. For example, SUMA 1000 and S_PLIN 400 give 600. Text48
    ''' and Text50 total the same expression.
    ''' </summary>
    Public Sub Text41__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text41.TextFormat.Format(Me.CheckExcelValue(sender, wtbl.SUMA - wtbl.S_PLIN))
    End Sub

    Public Sub Text28__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text28.TextFormat.Format(Me.CheckExcelValue(sender, wtbl.S_PLIN))
    End Sub

    Public Sub Text1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text1.TextFormat.Format(Me.CheckExcelValue(sender, wtbl.SUMA))
    End Sub

    ''' <summary>
    ''' Text39, Text8, Text23 and Text25 show S1 to S4, the columns that Text51/Text53,
    ''' Text36/Text6, Text37/Text10 and Text38/Text29 total in the footers.
    ''' </summary>
    Public Sub Text39__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text39.TextFormat.Format(Me.CheckExcelValue(sender, wtbl.S1))
    End Sub

    Public Sub Text8__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text8.TextFormat.Format(Me.CheckExcelValue(sender, wtbl.S2))
    End Sub

    Public Sub Text23__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text23.TextFormat.Format(Me.CheckExcelValue(sender, wtbl.S3))
    End Sub

    Public Sub Text25__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text25.TextFormat.Format(Me.CheckExcelValue(sender, wtbl.S4))
    End Sub

    ''' <summary>
    ''' ZINTARZ goes through the same CheckExcelValue and TextFormat steps as the amounts, under the
    ''' "Z.Intarz" caption.
    ''' </summary>
    Public Sub Text60__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text60.TextFormat.Format(Me.CheckExcelValue(sender, wtbl.ZINTARZ))
    End Sub

    ''' <summary>
    ''' Text12 and Text13 label the footer that closes a DENUMIRE/ID_CF group, with the DENUMIRE
    ''' value read from wtbl when the footer prints.
    ''' </summary>
    Public Sub Text12__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL: "
    End Sub

    Public Sub Text13__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, wtbl.DENUMIRE, True)
    End Sub


    ''' <summary>
    ''' The "#%#" string is only a placeholder stored with StoreToPrinted; the printed total comes
    ''' from Text51_GetValue_End, which reads Text51_Sum.
    ''' </summary>
    Public Sub Text51__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(wtbl.S1))}"
        e.StoreToPrinted = True
    End Sub
    'Override Value (Expression) - End
    Public Function Text51_GetValue_End(ByVal sender As StiComponent) As String
        ' Reads the accumulated S1 total from Text51_Sum, converts it to Decimal with
        ' StiReport.ChangeType and CDec, then applies CheckExcelValue and Text51's TextFormat.
        ' Every _GetValue_End total below follows this sequence with its own aggregate.
        Dim text As String = Text51.TextFormat.Format(Me.CheckExcelValue(sender, CDec(StiReport.ChangeType(Text51_Sum.GetValue(), GetType(Decimal), True))))

        Return text
    End Function

    ''' <summary>
    ''' Deferred S2 total for the DENUMIRE/ID_CF footer; the final text comes from
    ''' Text36_GetValue_End.
    ''' </summary>
    Public Sub Text36__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(wtbl.S2))}"
        e.StoreToPrinted = True
    End Sub
    'Override Value (Expression) - End
    Public Function Text36_GetValue_End(ByVal sender As StiComponent) As String
        Dim text As String = Text36.TextFormat.Format(Me.CheckExcelValue(sender, CDec(StiReport.ChangeType(Text36_Sum.GetValue(), GetType(Decimal), True))))

        Return text
    End Function

    ''' <summary>
    ''' Deferred S3 total; the final text comes from Text37_GetValue_End.
    ''' </summary>
    Public Sub Text37__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(wtbl.S3))}"
        e.StoreToPrinted = True
    End Sub
    'Override Value (Expression) - End
    Public Function Text37_GetValue_End(ByVal sender As StiComponent) As String
        Dim text As String = Text37.TextFormat.Format(Me.CheckExcelValue(sender, CDec(StiReport.ChangeType(Text37_Sum.GetValue(), GetType(Decimal), True))))

        Return text
    End Function

    ''' <summary>
    ''' Deferred S4 total; the final text comes from Text38_GetValue_End.
    ''' </summary>
    Public Sub Text38__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(wtbl.S4))}"
        e.StoreToPrinted = True
    End Sub
    'Override Value (Expression) - End
    Public Function Text38_GetValue_End(ByVal sender As StiComponent) As String
        Dim text As String = Text38.TextFormat.Format(Me.CheckExcelValue(sender, CDec(StiReport.ChangeType(Text38_Sum.GetValue(), GetType(Decimal), True))))

        Return text
    End Function

    Public Sub Text48__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Summing SUMA minus S_PLIN row by row equals total SUMA minus total S_PLIN. For example,
        ' rows (1000, 400) and (300, 50) give 600 + 250 = 850, which matches Text55's 1300 minus
        ' Text30's 450.
        e.Value = "#%#{Sum(Data1,(wtbl.SUMA-wtbl.S_PLIN))}"
        e.StoreToPrinted = True
    End Sub
    'Override Value (Expression) - End
    Public Function Text48_GetValue_End(ByVal sender As StiComponent) As String
        Dim text As String = Text48.TextFormat.Format(Me.CheckExcelValue(sender, CDec(StiReport.ChangeType(Text48_Sum.GetValue(), GetType(Decimal), True))))

        Return text
    End Function

    Public Sub Text30__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Deferred S_PLIN total, the amount subtracted in Text48.
        e.Value = "#%#{Sum(Data1,(wtbl.S_PLIN))}"
        e.StoreToPrinted = True
    End Sub
    'Override Value (Expression) - End
    Public Function Text30_GetValue_End(ByVal sender As StiComponent) As String
        Dim text As String = Text30.TextFormat.Format(Me.CheckExcelValue(sender, CDec(StiReport.ChangeType(Text30_Sum.GetValue(), GetType(Decimal), True))))

        Return text
    End Function

    Public Sub Text55__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Deferred SUMA total; together with Text30 it brackets the Text48 difference.
        e.Value = "#%#{Sum(Data1,(wtbl.SUMA))}"
        e.StoreToPrinted = True
    End Sub
    'Override Value (Expression) - End
    Public Function Text55_GetValue_End(ByVal sender As StiComponent) As String
        Dim text As String = Text55.TextFormat.Format(Me.CheckExcelValue(sender, CDec(StiReport.ChangeType(Text55_Sum.GetValue(), GetType(Decimal), True))))

        Return text
    End Function

    Public Sub Text16__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Text16 and Text17 label the footer that closes an account group with its CONT_SUMA
        ' value.
        e.Value = "TOTAL CONT : "
    End Sub

    Public Sub Text17__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, wtbl.CONT_SUMA, True)
    End Sub


    Public Sub Text53__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Same expression as Text51, but it has its own aggregate, Text53_Sum, so the two totals
        ' accumulate separately. For example, an account with two names whose S1 totals are 100
        ' and 50 prints 100 and 50 in the name footers and 150 here.
        e.Value = "#%#{Sum(Data1,(wtbl.S1))}"
        e.StoreToPrinted = True
    End Sub
    'Override Value (Expression) - End
    Public Function Text53_GetValue_End(ByVal sender As StiComponent) As String
        Dim text As String = Text53.TextFormat.Format(Me.CheckExcelValue(sender, CDec(StiReport.ChangeType(Text53_Sum.GetValue(), GetType(Decimal), True))))

        Return text
    End Function

    Public Sub Text6__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Account-level S2 total, kept apart from Text36 through Text6_Sum.
        e.Value = "#%#{Sum(Data1,(wtbl.S2))}"
        e.StoreToPrinted = True
    End Sub
    'Override Value (Expression) - End
    Public Function Text6_GetValue_End(ByVal sender As StiComponent) As String
        Dim text As String = Text6.TextFormat.Format(Me.CheckExcelValue(sender, CDec(StiReport.ChangeType(Text6_Sum.GetValue(), GetType(Decimal), True))))

        Return text
    End Function

    Public Sub Text10__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Account-level S3 total, kept apart from Text37 through Text10_Sum.
        e.Value = "#%#{Sum(Data1,(wtbl.S3))}"
        e.StoreToPrinted = True
    End Sub
    'Override Value (Expression) - End
    Public Function Text10_GetValue_End(ByVal sender As StiComponent) As String
        Dim text As String = Text10.TextFormat.Format(Me.CheckExcelValue(sender, CDec(StiReport.ChangeType(Text10_Sum.GetValue(), GetType(Decimal), True))))

        Return text
    End Function

    Public Sub Text29__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Account-level S4 total, kept apart from Text38 through Text29_Sum.
        e.Value = "#%#{Sum(Data1,(wtbl.S4))}"
        e.StoreToPrinted = True
    End Sub
    'Override Value (Expression) - End
    Public Function Text29_GetValue_End(ByVal sender As StiComponent) As String
        Dim text As String = Text29.TextFormat.Format(Me.CheckExcelValue(sender, CDec(StiReport.ChangeType(Text29_Sum.GetValue(), GetType(Decimal), True))))

        Return text
    End Function

    Public Sub Text50__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Account-level total of SUMA minus S_PLIN, using the same row expression as Text41 and
        ' Text48.
        e.Value = "#%#{Sum(Data1,(wtbl.SUMA-wtbl.S_PLIN))}"
        e.StoreToPrinted = True
    End Sub
    'Override Value (Expression) - End
    Public Function Text50_GetValue_End(ByVal sender As StiComponent) As String
        Dim text As String = Text50.TextFormat.Format(Me.CheckExcelValue(sender, CDec(StiReport.ChangeType(Text50_Sum.GetValue(), GetType(Decimal), True))))

        Return text
    End Function

    Public Sub Text35__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Account-level S_PLIN total, using the same deferred placeholder as Text30 but with its
        ' own aggregate, Text35_Sum.
        e.Value = "#%#{Sum(Data1,(wtbl.S_PLIN))}"
        e.StoreToPrinted = True
    End Sub

End Class
