Imports System
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Components.TextFormats
Imports Stimulsoft.Report.Units
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report.Dictionary
Imports Stimulsoft.Report.CrossTab
Imports Stimulsoft.Report.Engine
Imports Stimulsoft.Report.Events
Imports Stimulsoft.Report.Print

Partial Public Class Lista_repartizare_centre_cost
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' InitializeComponent creates every band, data column and event handler. The report has no
    ''' layout until it has run.
    ''' </summary>
    Public Sub New()
        ' InitializeComponent fills the Dictionary, DataSources, Pages and AggregateFunctions that
        ' StiReport provides, so the base constructor has to run before it.
        MyBase.New()

        'This call is required by the StiReport Designer.
        InitializeComponent()
    End Sub

    'Required by the StiReport Designer
    'Can be modified using the StiReport Designer
    Public Page1 As Stimulsoft.Report.Components.StiPage
    ''' <summary>
    ''' ReportTitle1 holds the six heading texts: Text46 and Text47 at the left, Text56, Text2 and
    ''' Text55 in the middle, and Text20 at the top right. Page1.TitleBeforeHeader is set, so this
    ''' band comes ahead of PageHeader1.
    ''' </summary>
    Public ReportTitle1 As Stimulsoft.Report.Components.StiReportTitleBand
    Public Text2 As Stimulsoft.Report.Components.StiText
    Public Text46 As Stimulsoft.Report.Components.StiText
    Public Text47 As Stimulsoft.Report.Components.StiText
    Public Text55 As Stimulsoft.Report.Components.StiText
    Public Text56 As Stimulsoft.Report.Components.StiText
    Public Text20 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' PageFooter1 is only 0.02 inches tall and holds no components. The page count (Text50) and
    ''' Text51 sit directly on Page1 near its bottom edge instead.
    ''' </summary>
    Public PageFooter1 As Stimulsoft.Report.Components.StiPageFooterBand
    ''' <summary>
    ''' Column captions. Their x positions line up with the data cells below: NR.CRT at 0.40 over
    ''' the row number Text17, PARTENER from 0.88 to 3.70 over ID_CF (Text10) and DEN_CF (Text12),
    ''' NR. FACTURA at 3.70 over NUMAR, DATA at 4.50, VENIT at 5.30 and CHELTUIALA at 6.35.
    ''' </summary>
    Public PageHeader1 As Stimulsoft.Report.Components.StiPageHeaderBand
    Public Text4 As Stimulsoft.Report.Components.StiText
    Public Text6 As Stimulsoft.Report.Components.StiText
    Public Text8 As Stimulsoft.Report.Components.StiText
    Public Text7 As Stimulsoft.Report.Components.StiText
    Public Text3 As Stimulsoft.Report.Components.StiText
    Public Text5 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' HorizontalLine1 and HorizontalLine5 draw the top and bottom rules of the caption row, at y
    ''' 0.10 and 0.30 inside PageHeader1.
    ''' </summary>
    Public HorizontalLine1 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    ''' <summary>
    ''' Each StartPointPrimitive/EndPointPrimitive pair shares a ReferenceToGuid with the Guid of
    ''' one vertical line on Page1, which ties that line's ends to the caption row. Example:
    ''' StartPointPrimitive2 at (0.90, 0.10) and EndPointPrimitive2 at (0.91, 0.30) both reference
    ''' VerticalLine2, which is drawn at x 0.90.
    ''' </summary>
    Public StartPointPrimitive1 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive2 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive2 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive6 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive6 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive7 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive9 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive10 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive10 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive9 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive7 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive1 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive4 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive4 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLine5 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public Text50 As Stimulsoft.Report.Components.StiText
    Public Text51 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' GroupHeader1 opens each centre with the "Centru:" label and the ID_SCC and DEN_CCOST values
    ''' on a wheat background. Its BeginRender and EndRender handlers bracket the subtotal work for
    ''' that centre.
    ''' </summary>
    Public GroupHeader1 As Stimulsoft.Report.Components.StiGroupHeaderBand
    Public Text18 As Stimulsoft.Report.Components.StiText
    Public Text19 As Stimulsoft.Report.Components.StiText
    Public Text22 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Data1 walks the wtbl rows with an empty Sort array, so it applies no sort of its own. Each
    ''' row raises Data1__Rendering and fills the seven cells Text12, Text13, Text14, Text15, Text9,
    ''' Text10 and Text17.
    ''' </summary>
    Public Data1 As Stimulsoft.Report.Components.StiDataBand
    Public Text12 As Stimulsoft.Report.Components.StiText
    Public Text13 As Stimulsoft.Report.Components.StiText
    Public Text14 As Stimulsoft.Report.Components.StiText
    Public Text15 As Stimulsoft.Report.Components.StiText
    Public Text9 As Stimulsoft.Report.Components.StiText
    Public Text10 As Stimulsoft.Report.Components.StiText
    Public Text17 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' GroupFooter1 closes each centre. Panel1 carries ID_SCC, DEN_CCOST and the two subtotals over
    ''' a WhiteSmoke fill with a top border, and Text21 prints the "TOTAL:" label beside it.
    ''' </summary>
    Public GroupFooter1 As Stimulsoft.Report.Components.StiGroupFooterBand
    Public Panel1 As Stimulsoft.Report.Components.StiPanel
    Public Text37 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Text37_Sum, Text11_Sum, Text42_Sum and Text16_Sum are the four accumulators listed in
    ''' AggregateFunctions. The first two hold centre subtotals and the last two hold the grand
    ''' totals.
    ''' </summary>
    Public Text37_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text11 As Stimulsoft.Report.Components.StiText
    Public Text11_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text23 As Stimulsoft.Report.Components.StiText
    Public Text24 As Stimulsoft.Report.Components.StiText
    Public Text21 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' ReportSummary1 prints after the last row. Its Panel2 holds "TOTAL GENERAL:" and the grand
    ''' totals Text42 and Text16.
    ''' </summary>
    Public ReportSummary1 As Stimulsoft.Report.Components.StiReportSummaryBand
    Public Panel2 As Stimulsoft.Report.Components.StiPanel
    Public Text33 As Stimulsoft.Report.Components.StiText
    Public Text42 As Stimulsoft.Report.Components.StiText
    Public Text42_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text16 As Stimulsoft.Report.Components.StiText
    Public Text16_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    ''' <summary>
    ''' The seven vertical lines are children of Page1, not of PageHeader1. They stand between y
    ''' 1.09 and 1.30, which falls inside PageHeader1 (top 1.0, height 0.3).
    ''' </summary>
    Public VerticalLine1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine6 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine7 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine9 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine10 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public Page1_Watermark As Stimulsoft.Report.Components.StiWatermark
    Public Lista_repartizare_centre_cost_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings
    ''' <summary>
    ''' wtbl is the only data source. InitializeComponent2 types its columns: VEN and CHELT as
    ''' Decimal, DATA as Date, NUMAR, ID_SCC and ID_CF as Long, and DEN_CF and DEN_CCOST as String.
    ''' </summary>
    Public wtbl As wtblDataSource
    Public var_lunaRO As String
    Public var_an As String
    ''' <summary>
    ''' The header text comes from var_densoc, var_cf, var_perioada and w_dataOra. Each starts as ""
    ''' and prints blank unless it is set before rendering.
    ''' </summary>
    Public var_densoc As String
    Public var_cf As String
    Public var_perioada As String
    Public var_titlu As String
    Public w_dataOra As String
    Public wSemnat1 As String
    Public wSemnat2 As String
    Public wSemnat3 As String


    'Script
    ''' <summary>
    ''' Lista_repartizare_centre_cost 
    ''' </summary>
    Public Sub Text2__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The literal "perioada" is only a label. The period value comes from var_perioada in
        ' Text55, placed just to its right at x 3.70.
        e.Value = "perioada"
    End Sub

    Public Sub Text46__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_densoc, True)
    End Sub

    Public Sub Text47__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The "Cod fiscal : " label prints even when var_cf is empty.
        e.Value = "Cod fiscal : " + ToString(sender, var_cf, True)
    End Sub

    Public Sub Text55__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' var_perioada prints as given, because Text55 has no date or text format set.
        e.Value = ToString(sender, var_perioada, True)
    End Sub


    Public Sub Text56__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Fixed title in 12-point bold, the largest font in the title band.
        e.Value = "LISTA DETALIU REPARTIZARE CENTRE COST"
    End Sub


    Public Sub Text20__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' w_dataOra is a String field and Text20 has no date format, so the caller must pass the
        ' text already formatted.
        e.Value = ToString(sender, w_dataOra, True)
    End Sub


    Public Sub Text4__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "PARTENER"
    End Sub


    Public Sub Text6__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "NR. FACTURA"
    End Sub


    Public Sub Text8__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "VENIT"
    End Sub


    Public Sub Text7__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "NR.CRT"
    End Sub


    Public Sub Text3__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "DATA"
    End Sub


    Public Sub Text5__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "CHELTUIALA"
    End Sub


    Public Sub Text50__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The page total is not known until every page exists. This placeholder is kept and
        ' replaced by Text50_GetValue_End, which is attached in the report's EndRender.
        e.Value = "#%#pagina {PageNumber} din {TotalPageCount}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text50_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        ' Example: page 2 of 5 prints "pagina 2 din 5".
        Dim Ret_Text50_GetValue As String = "pagina " + ToString(sender, PageNumber, True) + " din " + ToString(sender, TotalPageCount, True)
        Return Ret_Text50_GetValue
    End Function


    Public Sub Text51__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "(c) Contoso S.R.L.   www.contoso.example"
    End Sub


    Public Sub GroupHeader1__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        ' Group key: each ID_SCC value opens a centre with its own header, subtotals and footer.
        e.Value = wtbl.ID_SCC
    End Sub


    Public Sub Text18__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Centru:"
    End Sub


    Public Sub Text19__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The centre header and footer (Text23, Text24) both read ID_SCC and DEN_CCOST from the
        ' current wtbl row.
        e.Value = ToString(sender, wtbl.ID_SCC, True)
    End Sub


    Public Sub Text22__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' DEN_CCOST sits next to the ID_SCC cell (Text19) and shares its wheat fill.
        e.Value = ToString(sender, wtbl.DEN_CCOST, True)
    End Sub


    Public Sub Text12__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' DEN_CF prints unformatted in a 2.3-inch cell to the right of ID_CF (Text10).
        e.Value = ToString(sender, wtbl.DEN_CF, True)
    End Sub


    Public Sub Text13__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' NUMAR goes through Text13's number format, which shows no decimals.
        e.Value = Text13.TextFormat.Format(CheckExcelValue(sender, wtbl.NUMAR))
    End Sub


    Public Sub Text14__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' DATA prints as day/month/four-digit year, following Text14's date format.
        e.Value = Text14.TextFormat.Format(CheckExcelValue(sender, wtbl.DATA))
    End Sub


    Public Sub Text15__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' VEN goes through Text15's number format: two decimals, "," between groups of three
        ' digits and "." as decimal point. Example: 98765.4 prints as "98,765.40".
        e.Value = Text15.TextFormat.Format(CheckExcelValue(sender, wtbl.VEN))
    End Sub


    Public Sub Text9__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' CHELT uses the same two-decimal format as VEN in Text15.
        e.Value = Text9.TextFormat.Format(CheckExcelValue(sender, wtbl.CHELT))
    End Sub


    Public Sub Text10__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' ID_CF goes through ToString with no number format, unlike NUMAR in Text13.
        e.Value = ToString(sender, wtbl.ID_CF, True)
    End Sub


    Public Sub Text17__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Line is the running row number, with a period appended. Example: the third row shows
        ' "3.".
        e.Value = ToString(sender, Line, True) & "."
    End Sub


    Public Sub Text37__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The "#%#" value is a placeholder stored in the rendered page because StoreToPrinted is
        ' set. The printed figure comes from Text37_GetValue_End once the sum is complete. Text11,
        ' Text42 and Text16 use the same pattern.
        e.Value = "#%#{Sum(Data1,wtbl.VEN)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text37_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        ' The sum comes back as an object. It is converted to Decimal so Text37's number format
        ' applies: two decimals, "," between groups of three digits and "." as decimal point.
        ' Example: 1234.5 prints as "1,234.50".
        Dim Ret_Text37_GetValue As String = Text37.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text37_Sum.GetValue, GetType(Decimal), True))))
        Return Ret_Text37_GetValue
    End Function


    ''' <summary>
    ''' Same placeholder scheme as Text37, this time for the CHELT column of the centre. The printed
    ''' value comes from Text11_GetValue_End, which reads Text11_Sum.
    ''' </summary>
    Public Sub Text11__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.CHELT)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text11_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        ' ChangeType converts what the accumulator returns to Decimal before CDec, so the number
        ' formatter receives a Decimal.
        Dim Ret_Text11_GetValue As String = Text11.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text11_Sum.GetValue, GetType(Decimal), True))))
        Return Ret_Text11_GetValue
    End Function


    Public Sub Text23__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Text23 and Text24 repeat the centre key and name in the footer, so a subtotal line can
        ' be matched to its centre without looking back at the header.
        e.Value = ToString(sender, wtbl.ID_SCC, True)
    End Sub


    Public Sub Text24__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.DEN_CCOST, True)
    End Sub


    Public Sub Text21__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' "TOTAL:" sits at x 0.36, just left of Panel1 at 0.38, so it is outside the panel's
        ' shaded area.
        e.Value = "TOTAL:"
    End Sub


    Public Sub Text33__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' This label sits at x 0.08 inside Panel2, which draws only a top border and has a
        ' transparent fill.
        e.Value = "TOTAL GENERAL:"
    End Sub


    Public Sub Text42__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Text42 and Text37 carry the same "#%#" expression for VEN. They differ only in the
        ' accumulator their end functions read: Text42_Sum is cleared once in Data1__BeginRender,
        ' while Text37_Sum is cleared at every GroupHeader1__BeginRender.
        e.Value = "#%#{Sum(Data1,wtbl.VEN)}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Formatted the same way as Text37, but this reads the report-wide sum that is reset in
    ''' Data1__BeginRender.
    ''' </summary>
    Public Function Text42_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim Ret_Text42_GetValue As String = Text42.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text42_Sum.GetValue, GetType(Decimal), True))))
        Return Ret_Text42_GetValue
    End Function


    Public Sub Text16__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Grand CHELT total, paired with Text16_GetValue_End and Text16_Sum.
        e.Value = "#%#{Sum(Data1,wtbl.CHELT)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text16_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        ' Example: two centres with CHELT subtotals of 200.00 and 75.50 leave 275.50 in
        ' Text16_Sum, which prints as "275.50".
        Dim Ret_Text16_GetValue As String = Text16.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text16_Sum.GetValue, GetType(Decimal), True))))
        Return Ret_Text16_GetValue
    End Function


    ''' <summary>
    ''' Runs at the start of each cost centre. The centre subtotals are cleared before its rows
    ''' accumulate; without this, each subtotal would also carry the amounts of earlier centres. The
    ''' text is blanked until the end getter supplies the figure.
    ''' </summary>
    Public Sub GroupHeader1__BeginRender(ByVal sender As [Object], ByVal e As System.EventArgs)
        ' Init and the blank TextValue come in pairs, one pair for each per-centre total. Adding
        ' another per-centre total needs both lines here, a CalcItem in Data1__Rendering and its
        ' own end function.
        Text37_Sum.Init()
        Text37.TextValue = ""
        Text11_Sum.Init()
        Text11.TextValue = ""
    End Sub

    ''' <summary>
    ''' Switches Text37 and Text11 from their "#%#" placeholder expressions to the end functions,
    ''' which read the accumulated sums.
    ''' </summary>
    Public Sub GroupHeader1__EndRender(ByVal sender As [Object], ByVal e As System.EventArgs)
        ' The same delegate is installed for every centre. It reads the Text37_Sum field at the
        ' moment the engine calls it, not a value captured here.
        Text37.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text37_GetValue_End))

        Text11.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text11_GetValue_End))
    End Sub


    ''' <summary>
    ''' Grand totals are cleared when the data band begins, not once per centre, so they keep adding
    ''' across every group.
    ''' </summary>
    Public Sub Data1__BeginRender(ByVal sender As [Object], ByVal e As System.EventArgs)
        ' Example: centre A adds 150.00 and centre B adds 40.00 to Text42_Sum.
        ' GroupHeader1__BeginRender leaves it alone, so the summary prints 190.00.
        Text42_Sum.Init()
        Text42.TextValue = ""
        Text16_Sum.Init()
        Text16.TextValue = ""
    End Sub

    ''' <summary>
    ''' Same switch as for the group footer, this time for the report-wide Text42 and Text16.
    ''' </summary>
    Public Sub Data1__EndRender(ByVal sender As [Object], ByVal e As System.EventArgs)
        ' Installed when the data band ends, so Text42 and Text16 in ReportSummary1 read the grand
        ' sums instead of keeping the placeholder.
        Text42.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text42_GetValue_End))

        Text16.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text16_GetValue_End))
    End Sub


    ''' <summary>
    ''' Runs once for each data row. The same VEN and CHELT go into the per-centre sums (Text37,
    ''' Text11) and into the report-wide sums (Text42, Text16). Dropping one call leaves that total
    ''' at zero. Example: two rows with VEN of 100.00 and 50.00 give 150.00 in the centre subtotal
    ''' and add 150.00 to the grand total.
    ''' </summary>
    Public Sub Data1__Rendering(ByVal sender As [Object], ByVal e As System.EventArgs)
        ' VEN and CHELT are Decimal columns, matching the Decimal sum services. CalcItem adds the
        ' current row's value to the running sum.
        Text37_Sum.CalcItem(wtbl.VEN)

        Text11_Sum.CalcItem(wtbl.CHELT)

        ' The grand totals take the same row values as the subtotals, so Text42 equals the sum of
        ' all Text37 subtotals and Text16 equals the sum of all Text11 subtotals.
        Text42_Sum.CalcItem(wtbl.VEN)

        Text16_Sum.CalcItem(wtbl.CHELT)

    End Sub


    ''' <summary>
    ''' Runs after the whole report has rendered, when TotalPageCount is final.
    ''' </summary>
    Public Sub Lista_repartizare_centre_costWordsToEnd__EndRender(ByVal sender As [Object], ByVal e As System.EventArgs)
        ' Text50 sits directly on Page1 rather than in a band. Each stored placeholder copy is
        ' rewritten through Text50_GetValue_End with its own PageNumber.
        Text50.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text50_GetValue_End))

    End Sub


#Region "StiReport Designer generated code - do not modify"
    Private Sub InitializeComponent()
        Me.wtbl = New wtblDataSource()
        Me.Dictionary.Variables.Add(New StiVariable("", "var_lunaRO", "var_lunaRO", "", GetType(System.String), "", False, False, False))
        Me.Dictionary.Variables.Add(New StiVariable("", "var_an", "var_an", "", GetType(System.String), "", False, False, False))
        Me.Dictionary.Variables.Add(New StiVariable("", "var_densoc", "var_densoc", "", GetType(System.String), "", False, False, False))
        Me.Dictionary.Variables.Add(New StiVariable("", "var_cf", "var_cf", "", GetType(System.String), "", False, False, False))
        Me.Dictionary.Variables.Add(New StiVariable("", "var_perioada", "var_perioada", "", GetType(System.String), "", False, False, False))
        Me.Dictionary.Variables.Add(New StiVariable("", "var_titlu", "var_titlu", "", GetType(System.String), "", False, False, False))
        Me.Dictionary.Variables.Add(New StiVariable("", "w_dataOra", "w_dataOra", "", GetType(System.String), "", False, False, False))
        Me.Dictionary.Variables.Add(New StiVariable("", "wSemnat1", "wSemnat1", "", GetType(System.String), "", False, False, False))
        Me.Dictionary.Variables.Add(New StiVariable("", "wSemnat2", "wSemnat2", "", GetType(System.String), "", False, False, False))
        Me.Dictionary.Variables.Add(New StiVariable("", "wSemnat3", "wSemnat3", "", GetType(System.String), "", False, False, False))

        Me.NeedsCompiling = False
        Me.Text16_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()
        Me.Text42_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()
        Me.Text11_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()
        Me.Text37_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()
        Me.var_lunaRO = ""
        Me.var_an = ""
        Me.var_densoc = ""
        Me.var_cf = ""
        Me.var_perioada = ""
        Me.var_titlu = ""
        Me.w_dataOra = ""
        Me.wSemnat1 = ""
        Me.wSemnat2 = ""
        Me.wSemnat3 = ""
        Me.EngineVersion = Stimulsoft.Report.Engine.StiEngineVersion.EngineV2
        Me.PreviewSettings = 30281823
        Me.ReferencedAssemblies = New String() {"System.Dll", "System.Drawing.Dll", "System.Windows.Forms.Dll", "System.Data.Dll", "System.Xml.Dll", "Stimulsoft.Controls.Dll", "Stimulsoft.Base.Dll", "Stimulsoft.Report.Dll"}
        Me.ReportAlias = "Lista repartizare centre cost"
        Me.ReportChanged = New DateTime(2017, 8, 8, 8, 33, 31, 744)
        Me.ReportCreated = New DateTime(2009, 1, 31, 9, 28, 50, 0)
        Me.ReportFile = "D:\b_teh\contab_app\reports\ccostDetaliu.mrt"
        Me.ReportGuid = "2018163d7997473faa5a68dfea94c33e"
        Me.ReportName = "Lista repartizare centre cost"
        Me.ReportUnit = Stimulsoft.Report.StiReportUnitType.Inches
        Me.ReportVersion = "2011.1.904"
        Me.ScriptLanguage = Stimulsoft.Report.StiReportLanguageType.VB
        Me.Page1 = New Stimulsoft.Report.Components.StiPage()
        Me.Page1.Guid = "f88faf43fbe04996a8f84dafa3105971"
        Me.Page1.Name = "Page1"
        Me.Page1.PageHeight = 11.69
        Me.Page1.PageWidth = 8.27
        Me.Page1.TitleBeforeHeader = True
        Me.Page1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 2, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Page1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.ReportTitle1 = New Stimulsoft.Report.Components.StiReportTitleBand()
        Me.ReportTitle1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0.15, 7.79, 0.55)
        Me.ReportTitle1.Name = "ReportTitle1"
        Me.ReportTitle1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.ReportTitle1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text2 = New Stimulsoft.Report.Components.StiText()
        Me.Text2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.02, 0.3, 0.67, 0.2)
        Me.Text2.Name = "Text2"
        AddHandler Me.Text2.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text2__GetValue)
        Me.Text2.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2.Guid = Nothing
        Me.Text2.Interaction = Nothing
        Me.Text2.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text2.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text2.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text46 = New Stimulsoft.Report.Components.StiText()
        Me.Text46.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.09, 0.12, 2.35, 0.21)
        Me.Text46.Guid = "777d5afbdfff4a18a783ee803cc8e950"
        Me.Text46.Name = "Text46"
        AddHandler Me.Text46.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text46__GetValue)
        Me.Text46.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text46.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text46.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text46.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Text46.Interaction = Nothing
        Me.Text46.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text46.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text46.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text47 = New Stimulsoft.Report.Components.StiText()
        Me.Text47.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 0.33, 2.34, 0.2)
        Me.Text47.Guid = "6bf7aaed90b941ce81625d606918a71c"
        Me.Text47.Name = "Text47"
        AddHandler Me.Text47.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text47__GetValue)
        Me.Text47.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text47.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text47.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text47.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text47.Interaction = Nothing
        Me.Text47.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text47.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text47.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text55 = New Stimulsoft.Report.Components.StiText()
        Me.Text55.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.7, 0.31, 2.21, 0.2)
        Me.Text55.Guid = "4e2a57b71d454a738d8e1c53404820d9"
        Me.Text55.Name = "Text55"
        AddHandler Me.Text55.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text55__GetValue)
        Me.Text55.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text55.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text55.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text55.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Text55.Interaction = Nothing
        Me.Text55.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text55.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text55.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text56 = New Stimulsoft.Report.Components.StiText()
        Me.Text56.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.51, 0.08, 3.93, 0.2)
        Me.Text56.Name = "Text56"
        AddHandler Me.Text56.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text56__GetValue)
        Me.Text56.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text56.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text56.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text56.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text56.Guid = Nothing
        Me.Text56.Interaction = Nothing
        Me.Text56.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text56.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text56.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text20 = New Stimulsoft.Report.Components.StiText()
        Me.Text20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.59, 0.06, 1.12, 0.16)
        Me.Text20.Name = "Text20"
        AddHandler Me.Text20.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text20__GetValue)
        Me.Text20.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text20.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text20.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text20.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text20.Guid = Nothing
        Me.Text20.Interaction = Nothing
        Me.Text20.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text20.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text20.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.ReportTitle1.Guid = Nothing
        Me.ReportTitle1.Interaction = Nothing
        Me.PageFooter1 = New Stimulsoft.Report.Components.StiPageFooterBand()
        Me.PageFooter1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 10.98, 7.79, 0.02)
        Me.PageFooter1.Name = "PageFooter1"
        Me.PageFooter1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.PageFooter1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.PageFooter1.Guid = Nothing
        Me.PageFooter1.Interaction = Nothing
        Me.PageHeader1 = New Stimulsoft.Report.Components.StiPageHeaderBand()
        Me.PageHeader1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 1.0!, 7.79, 0.3)
        Me.PageHeader1.Name = "PageHeader1"
        Me.PageHeader1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.PageHeader1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text4 = New Stimulsoft.Report.Components.StiText()
        Me.Text4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.88, 0.09, 2.82, 0.2)
        Me.Text4.Guid = "be03838297f149789b5ffdd11ee99422"
        Me.Text4.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text4.Name = "Text4"
        AddHandler Me.Text4.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text4__GetValue)
        Me.Text4.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text4.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text4.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text4.Interaction = Nothing
        Me.Text4.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text4.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text4.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text6 = New Stimulsoft.Report.Components.StiText()
        Me.Text6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.7, 0.1, 0.8, 0.2)
        Me.Text6.Guid = "bda1206d19a747bfa47150bf3c5994ef"
        Me.Text6.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text6.Name = "Text6"
        AddHandler Me.Text6.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text6__GetValue)
        Me.Text6.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text6.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text6.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text6.Interaction = Nothing
        Me.Text6.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text6.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text6.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text8 = New Stimulsoft.Report.Components.StiText()
        Me.Text8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.3, 0.1, 1.05, 0.2)
        Me.Text8.Guid = "3e7fcc74f65d4a718a61669ca406f61a"
        Me.Text8.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text8.Name = "Text8"
        AddHandler Me.Text8.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text8__GetValue)
        Me.Text8.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text8.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text8.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text8.Interaction = Nothing
        Me.Text8.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text8.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text8.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text7 = New Stimulsoft.Report.Components.StiText()
        Me.Text7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.4, 0.1, 0.5, 0.2)
        Me.Text7.Guid = "609eeb2320104c019c56cfb751e2e39c"
        Me.Text7.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text7.Name = "Text7"
        AddHandler Me.Text7.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text7__GetValue)
        Me.Text7.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text7.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text7.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text7.Interaction = Nothing
        Me.Text7.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text7.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text7.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text3 = New Stimulsoft.Report.Components.StiText()
        Me.Text3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.5, 0.1, 0.8, 0.2)
        Me.Text3.Guid = "59a876e56c044ff7a26f8bcbb7a2b1bf"
        Me.Text3.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text3.Name = "Text3"
        AddHandler Me.Text3.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text3__GetValue)
        Me.Text3.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text3.Interaction = Nothing
        Me.Text3.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text3.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text3.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text5 = New Stimulsoft.Report.Components.StiText()
        Me.Text5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.35, 0.11, 1.05, 0.2)
        Me.Text5.Guid = "902fd60df20a49bab90d626a1c0714fc"
        Me.Text5.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text5.Name = "Text5"
        AddHandler Me.Text5.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text5__GetValue)
        Me.Text5.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text5.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text5.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text5.Interaction = Nothing
        Me.Text5.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text5.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text5.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.HorizontalLine1 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.4, 0.1, 7.04, 0.01)
        Me.HorizontalLine1.Color = System.Drawing.Color.Black
        Me.HorizontalLine1.Name = "HorizontalLine1"
        Me.HorizontalLine1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine1.Guid = Nothing
        Me.HorizontalLine1.Interaction = Nothing
        Me.HorizontalLine1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.StartPointPrimitive1 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.4, 0.1, 0, 0)
        Me.StartPointPrimitive1.Name = "StartPointPrimitive1"
        Me.StartPointPrimitive1.ReferenceToGuid = "985d807649ee4f46938281f2c7521a43"
        Me.StartPointPrimitive1.Guid = Nothing
        Me.StartPointPrimitive1.Interaction = Nothing
        Me.StartPointPrimitive2 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.9, 0.1, 0, 0)
        Me.StartPointPrimitive2.Name = "StartPointPrimitive2"
        Me.StartPointPrimitive2.ReferenceToGuid = "21ab6bddaced4be1826f7b9e25d3ec9d"
        Me.StartPointPrimitive2.Guid = Nothing
        Me.StartPointPrimitive2.Interaction = Nothing
        Me.EndPointPrimitive2 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.91, 0.3, 0, 0)
        Me.EndPointPrimitive2.Name = "EndPointPrimitive2"
        Me.EndPointPrimitive2.ReferenceToGuid = "21ab6bddaced4be1826f7b9e25d3ec9d"
        Me.EndPointPrimitive2.Guid = Nothing
        Me.EndPointPrimitive2.Interaction = Nothing
        Me.StartPointPrimitive6 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.7, 0.1, 0, 0)
        Me.StartPointPrimitive6.Name = "StartPointPrimitive6"
        Me.StartPointPrimitive6.ReferenceToGuid = "92b2e661a1c4435eb155d5d77031b07a"
        Me.StartPointPrimitive6.Guid = Nothing
        Me.StartPointPrimitive6.Interaction = Nothing
        Me.EndPointPrimitive6 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.71, 0.3, 0, 0)
        Me.EndPointPrimitive6.Name = "EndPointPrimitive6"
        Me.EndPointPrimitive6.ReferenceToGuid = "92b2e661a1c4435eb155d5d77031b07a"
        Me.EndPointPrimitive6.Guid = Nothing
        Me.EndPointPrimitive6.Interaction = Nothing
        Me.StartPointPrimitive7 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.3, 0.1, 0, 0)
        Me.StartPointPrimitive7.Name = "StartPointPrimitive7"
        Me.StartPointPrimitive7.ReferenceToGuid = "88bef85b76394a6dbb0da5cfc97b47e0"
        Me.StartPointPrimitive7.Guid = Nothing
        Me.StartPointPrimitive7.Interaction = Nothing
        Me.StartPointPrimitive9 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.43, 0.09, 0, 0)
        Me.StartPointPrimitive9.Name = "StartPointPrimitive9"
        Me.StartPointPrimitive9.ReferenceToGuid = "cd2db2b6a9f34405bca1ee60df8fba2d"
        Me.StartPointPrimitive9.Guid = Nothing
        Me.StartPointPrimitive9.Interaction = Nothing
        Me.StartPointPrimitive10 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.5, 0.1, 0, 0)
        Me.StartPointPrimitive10.Name = "StartPointPrimitive10"
        Me.StartPointPrimitive10.ReferenceToGuid = "e1c19211beae462487b72a6e8836e272"
        Me.StartPointPrimitive10.Guid = Nothing
        Me.StartPointPrimitive10.Interaction = Nothing
        Me.EndPointPrimitive10 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.51, 0.3, 0, 0)
        Me.EndPointPrimitive10.Name = "EndPointPrimitive10"
        Me.EndPointPrimitive10.ReferenceToGuid = "e1c19211beae462487b72a6e8836e272"
        Me.EndPointPrimitive10.Guid = Nothing
        Me.EndPointPrimitive10.Interaction = Nothing
        Me.EndPointPrimitive9 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.44, 0.29, 0, 0)
        Me.EndPointPrimitive9.Name = "EndPointPrimitive9"
        Me.EndPointPrimitive9.ReferenceToGuid = "cd2db2b6a9f34405bca1ee60df8fba2d"
        Me.EndPointPrimitive9.Guid = Nothing
        Me.EndPointPrimitive9.Interaction = Nothing
        Me.EndPointPrimitive7 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.31, 0.3, 0, 0)
        Me.EndPointPrimitive7.Name = "EndPointPrimitive7"
        Me.EndPointPrimitive7.ReferenceToGuid = "88bef85b76394a6dbb0da5cfc97b47e0"
        Me.EndPointPrimitive7.Guid = Nothing
        Me.EndPointPrimitive7.Interaction = Nothing
        Me.EndPointPrimitive1 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.41, 0.3, 0, 0)
        Me.EndPointPrimitive1.Name = "EndPointPrimitive1"
        Me.EndPointPrimitive1.ReferenceToGuid = "985d807649ee4f46938281f2c7521a43"
        Me.EndPointPrimitive1.Guid = Nothing
        Me.EndPointPrimitive1.Interaction = Nothing
        Me.StartPointPrimitive4 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.35, 0.1, 0, 0)
        Me.StartPointPrimitive4.Name = "StartPointPrimitive4"
        Me.StartPointPrimitive4.ReferenceToGuid = "84a0fb1fce9a4c79b34ed1467bfc71c5"
        Me.StartPointPrimitive4.Guid = Nothing
        Me.StartPointPrimitive4.Interaction = Nothing
        Me.EndPointPrimitive4 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.31, 0.3, 0, 0)
        Me.EndPointPrimitive4.Name = "EndPointPrimitive4"
        Me.EndPointPrimitive4.ReferenceToGuid = "84a0fb1fce9a4c79b34ed1467bfc71c5"
        Me.EndPointPrimitive4.Guid = Nothing
        Me.EndPointPrimitive4.Interaction = Nothing
        Me.HorizontalLine5 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.4, 0.3, 7.02, 0.01)
        Me.HorizontalLine5.Color = System.Drawing.Color.Black
        Me.HorizontalLine5.Name = "HorizontalLine5"
        Me.HorizontalLine5.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine5.Guid = Nothing
        Me.HorizontalLine5.Interaction = Nothing
        Me.HorizontalLine5.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.PageHeader1.Guid = Nothing
        Me.PageHeader1.Interaction = Nothing
        Me.Text50 = New Stimulsoft.Report.Components.StiText()
        Me.Text50.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.02, 11.08, 2.05, 0.19)
        Me.Text50.Guid = "a1525e3b8b5447fd925b3b1d44b0d49a"
        Me.Text50.Name = "Text50"
        AddHandler Me.Text50.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text50__GetValue)
        Me.Text50.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text50.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text50.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text50.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Text50.Interaction = Nothing
        Me.Text50.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text50.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text50.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text51 = New Stimulsoft.Report.Components.StiText()
        Me.Text51.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.57, 11.06, 2.19, 0.2)
        Me.Text51.Guid = "88616eeaec5749d7b90562606a1920eb"
        Me.Text51.Name = "Text51"
        AddHandler Me.Text51.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text51__GetValue)
        Me.Text51.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text51.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text51.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text51.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Text51.Interaction = Nothing
        Me.Text51.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text51.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text51.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.GroupHeader1 = New Stimulsoft.Report.Components.StiGroupHeaderBand()
        Me.GroupHeader1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 1.6, 7.79, 0.27)
        AddHandler Me.GroupHeader1.GetValue, New Stimulsoft.Report.Events.StiValueEventHandler(AddressOf Me.GroupHeader1__GetValue)
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupHeader1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text18 = New Stimulsoft.Report.Components.StiText()
        Me.Text18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.39, 0.03, 0.48, 0.16)
        Me.Text18.Guid = "740b49c750cd42be9cdd6c23203830b6"
        Me.Text18.Name = "Text18"
        AddHandler Me.Text18.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text18__GetValue)
        Me.Text18.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text18.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text18.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text18.Interaction = Nothing
        Me.Text18.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text18.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text18.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text19 = New Stimulsoft.Report.Components.StiText()
        Me.Text19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.89, 0.01, 0.7, 0.2)
        Me.Text19.Guid = "6c2763f6355a4cb4b4b3a3268f72a1cc"
        Me.Text19.Name = "Text19"
        AddHandler Me.Text19.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text19__GetValue)
        Me.Text19.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text19.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text19.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Wheat)
        Me.Text19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text19.Interaction = Nothing
        Me.Text19.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text19.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text19.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text22 = New Stimulsoft.Report.Components.StiText()
        Me.Text22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.59, 0.01, 2.95, 0.2)
        Me.Text22.Guid = "910eb97231db463ca968fb9b3bcc6a41"
        Me.Text22.Name = "Text22"
        AddHandler Me.Text22.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text22__GetValue)
        Me.Text22.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text22.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text22.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Wheat)
        Me.Text22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text22.Interaction = Nothing
        Me.Text22.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text22.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text22.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.GroupHeader1.Guid = Nothing
        Me.GroupHeader1.Interaction = Nothing
        Me.Data1 = New Stimulsoft.Report.Components.StiDataBand()
        Me.Data1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 2.17, 7.79, 0.19)
        Me.Data1.DataSourceName = "wtbl"
        Me.Data1.Name = "Data1"
        Me.Data1.Sort = New String(-1) {}
        Me.Data1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Data1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Data1.BusinessObjectGuid = Nothing
        Me.Text12 = New Stimulsoft.Report.Components.StiText()
        Me.Text12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.39, 0, 2.3, 0.2)
        Me.Text12.Guid = "df9668f129334063aa0c4e93573f8057"
        Me.Text12.Name = "Text12"
        AddHandler Me.Text12.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text12__GetValue)
        Me.Text12.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text12.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text12.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text12.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text12.Interaction = Nothing
        Me.Text12.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text12.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text12.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text13 = New Stimulsoft.Report.Components.StiText()
        Me.Text13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.69, 0, 0.8, 0.2)
        Me.Text13.Guid = "7e598c113ab94725b73be2254de48d72"
        Me.Text13.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text13.Name = "Text13"
        AddHandler Me.Text13.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text13__GetValue)
        Me.Text13.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text13.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text13.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text13.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text13.Interaction = Nothing
        Me.Text13.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text13.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text13.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 0, True, False, " ")
        Me.Text13.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text14 = New Stimulsoft.Report.Components.StiText()
        Me.Text14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.49, 0, 0.8, 0.2)
        Me.Text14.Guid = "1d80f93815334d2095ced4d8660d62d5"
        Me.Text14.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text14.Name = "Text14"
        AddHandler Me.Text14.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text14__GetValue)
        Me.Text14.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text14.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text14.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text14.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text14.Interaction = Nothing
        Me.Text14.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text14.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text14.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiDateFormatService("dd/MM/yyyy", " ")
        Me.Text14.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text15 = New Stimulsoft.Report.Components.StiText()
        Me.Text15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.3, 0, 1.0!, 0.2)
        Me.Text15.Guid = "738ee33865bd4460a578a762c9a28291"
        Me.Text15.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text15.Name = "Text15"
        AddHandler Me.Text15.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text15__GetValue)
        Me.Text15.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text15.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text15.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text15.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text15.Interaction = Nothing
        Me.Text15.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text15.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text15.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text15.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text9 = New Stimulsoft.Report.Components.StiText()
        Me.Text9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.4, 0, 1.0!, 0.2)
        Me.Text9.Guid = "f6aaa02230cc4d208e9996536782dea3"
        Me.Text9.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text9.Name = "Text9"
        AddHandler Me.Text9.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text9__GetValue)
        Me.Text9.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text9.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text9.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text9.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text9.Interaction = Nothing
        Me.Text9.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text9.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text9.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text9.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text10 = New Stimulsoft.Report.Components.StiText()
        Me.Text10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.9, 0, 0.5, 0.2)
        Me.Text10.Guid = "4458790ddb394e478b6d5de53d7e8683"
        Me.Text10.Name = "Text10"
        AddHandler Me.Text10.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text10__GetValue)
        Me.Text10.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text10.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text10.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text10.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text10.Interaction = Nothing
        Me.Text10.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text10.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text10.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text17 = New Stimulsoft.Report.Components.StiText()
        Me.Text17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.55, 0, 0.36, 0.2)
        Me.Text17.Guid = "8e56f68bd7444bd88ac4f11be4a164b5"
        Me.Text17.Name = "Text17"
        AddHandler Me.Text17.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text17__GetValue)
        Me.Text17.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text17.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text17.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text17.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text17.Interaction = Nothing
        Me.Text17.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text17.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text17.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Data1.DataRelationName = Nothing
        Me.Data1.Guid = Nothing
        Me.Data1.Interaction = Nothing
        Me.Data1.MasterComponent = Nothing
        Me.GroupFooter1 = New Stimulsoft.Report.Components.StiGroupFooterBand()
        Me.GroupFooter1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 2.66, 7.79, 0.67)
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupFooter1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Panel1 = New Stimulsoft.Report.Components.StiPanel()
        Me.Panel1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.38, 0.03, 7.02, 0.2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.Top, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Panel1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.WhiteSmoke)
        Me.Text37 = New Stimulsoft.Report.Components.StiText()
        Me.Text37.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.92, 0, 1.0!, 0.2)
        Me.Text37.Guid = "5a5108197baf43e0870e2b5dca5e76df"
        Me.Text37.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text37.Name = "Text37"
        AddHandler Me.Text37.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text37__GetValue)
        Me.Text37.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text37.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text37.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text37.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text37.Interaction = Nothing
        Me.Text37.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text37.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text37.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text37.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text11 = New Stimulsoft.Report.Components.StiText()
        Me.Text11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.02, 0, 1.0!, 0.2)
        Me.Text11.Guid = "bdea5d4e355449e68c6361fab9d0ba10"
        Me.Text11.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text11.Name = "Text11"
        AddHandler Me.Text11.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text11__GetValue)
        Me.Text11.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text11.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text11.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text11.Interaction = Nothing
        Me.Text11.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text11.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text11.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text11.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text23 = New Stimulsoft.Report.Components.StiText()
        Me.Text23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.51, 0.02, 0.7, 0.2)
        Me.Text23.Guid = "fbfefc36f7ac47a4a025a07a4859ce9b"
        Me.Text23.Name = "Text23"
        AddHandler Me.Text23.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text23__GetValue)
        Me.Text23.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text23.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text23.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text23.Interaction = Nothing
        Me.Text23.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text23.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text23.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text24 = New Stimulsoft.Report.Components.StiText()
        Me.Text24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.23, 0.02, 3.2, 0.2)
        Me.Text24.Guid = "0c1e15505aaf4e86a62747060e52e20d"
        Me.Text24.Name = "Text24"
        AddHandler Me.Text24.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text24__GetValue)
        Me.Text24.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text24.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text24.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text24.Interaction = Nothing
        Me.Text24.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text24.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text24.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Panel1.Guid = Nothing
        Me.Panel1.Interaction = Nothing
        Me.Text21 = New Stimulsoft.Report.Components.StiText()
        Me.Text21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.36, 0.05, 0.5, 0.12)
        Me.Text21.Name = "Text21"
        AddHandler Me.Text21.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text21__GetValue)
        Me.Text21.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text21.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text21.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text21.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text21.Guid = Nothing
        Me.Text21.Interaction = Nothing
        Me.Text21.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text21.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text21.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.GroupFooter1.Guid = Nothing
        Me.GroupFooter1.Interaction = Nothing
        Me.ReportSummary1 = New Stimulsoft.Report.Components.StiReportSummaryBand()
        Me.ReportSummary1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 3.63, 7.79, 0.28)
        Me.ReportSummary1.Name = "ReportSummary1"
        Me.ReportSummary1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.ReportSummary1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Panel2 = New Stimulsoft.Report.Components.StiPanel()
        Me.Panel2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.44, 0.01, 6.94, 0.2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.Top, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Panel2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text33 = New Stimulsoft.Report.Components.StiText()
        Me.Text33.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.08, 0, 1.15, 0.2)
        Me.Text33.Guid = "fe751eb7195b4a0199d85170afccc2dd"
        Me.Text33.Name = "Text33"
        AddHandler Me.Text33.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text33__GetValue)
        Me.Text33.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text33.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text33.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text33.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text33.Interaction = Nothing
        Me.Text33.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text33.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text33.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text42 = New Stimulsoft.Report.Components.StiText()
        Me.Text42.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.84, 0, 1.0!, 0.2)
        Me.Text42.Guid = "6060976c42b849389d4f90d7b49c75c8"
        Me.Text42.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text42.Name = "Text42"
        AddHandler Me.Text42.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text42__GetValue)
        Me.Text42.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text42.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text42.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text42.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text42.Interaction = Nothing
        Me.Text42.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text42.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text42.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text42.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text16 = New Stimulsoft.Report.Components.StiText()
        Me.Text16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.94, 0, 1.0!, 0.2)
        Me.Text16.Guid = "d5230017e812409099ec1183c78fbbf9"
        Me.Text16.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text16.Name = "Text16"
        AddHandler Me.Text16.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text16__GetValue)
        Me.Text16.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text16.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text16.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text16.Interaction = Nothing
        Me.Text16.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text16.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text16.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text16.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Panel2.Guid = Nothing
        Me.Panel2.Interaction = Nothing
        Me.ReportSummary1.Guid = Nothing
        Me.ReportSummary1.Interaction = Nothing
        Me.VerticalLine1 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.4, 1.1, 0.01, 0.2)
        Me.VerticalLine1.Color = System.Drawing.Color.Black
        Me.VerticalLine1.Guid = "985d807649ee4f46938281f2c7521a43"
        Me.VerticalLine1.Name = "VerticalLine1"
        Me.VerticalLine1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine1.Interaction = Nothing
        Me.VerticalLine1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine2 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.9, 1.1, 0.01, 0.2)
        Me.VerticalLine2.Color = System.Drawing.Color.Black
        Me.VerticalLine2.Guid = "21ab6bddaced4be1826f7b9e25d3ec9d"
        Me.VerticalLine2.Name = "VerticalLine2"
        Me.VerticalLine2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine2.Interaction = Nothing
        Me.VerticalLine2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine6 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.7, 1.1, 0.01, 0.2)
        Me.VerticalLine6.Color = System.Drawing.Color.Black
        Me.VerticalLine6.Guid = "92b2e661a1c4435eb155d5d77031b07a"
        Me.VerticalLine6.Name = "VerticalLine6"
        Me.VerticalLine6.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine6.Interaction = Nothing
        Me.VerticalLine6.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine7 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.3, 1.1, 0.01, 0.2)
        Me.VerticalLine7.Color = System.Drawing.Color.Black
        Me.VerticalLine7.Guid = "88bef85b76394a6dbb0da5cfc97b47e0"
        Me.VerticalLine7.Name = "VerticalLine7"
        Me.VerticalLine7.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine7.Interaction = Nothing
        Me.VerticalLine7.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine9 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.43, 1.09, 0.01, 0.2)
        Me.VerticalLine9.Color = System.Drawing.Color.Black
        Me.VerticalLine9.Guid = "cd2db2b6a9f34405bca1ee60df8fba2d"
        Me.VerticalLine9.Name = "VerticalLine9"
        Me.VerticalLine9.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine9.Interaction = Nothing
        Me.VerticalLine9.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine10 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.5, 1.1, 0.01, 0.2)
        Me.VerticalLine10.Color = System.Drawing.Color.Black
        Me.VerticalLine10.Guid = "e1c19211beae462487b72a6e8836e272"
        Me.VerticalLine10.Name = "VerticalLine10"
        Me.VerticalLine10.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine10.Interaction = Nothing
        Me.VerticalLine10.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive2 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.35, 1.1, 0.01, 0.2)
        Me.VerticalLinePrimitive2.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive2.Guid = "84a0fb1fce9a4c79b34ed1467bfc71c5"
        Me.VerticalLinePrimitive2.Name = "VerticalLinePrimitive2"
        Me.VerticalLinePrimitive2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive2.Interaction = Nothing
        Me.VerticalLinePrimitive2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.Page1.ExcelSheetValue = Nothing
        Me.Page1.Interaction = Nothing
        Me.Page1.Margins = New Stimulsoft.Report.Components.StiMargins(0.39, 0.09, 0.3, 0.39)
        Me.Page1_Watermark = New Stimulsoft.Report.Components.StiWatermark()
        Me.Page1_Watermark.Font = New System.Drawing.Font("Arial", 100.0!)
        Me.Page1_Watermark.Image = Nothing
        Me.Page1_Watermark.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer)))
        Me.Lista_repartizare_centre_cost_PrinterSettings = New Stimulsoft.Report.Print.StiPrinterSettings()
        Me.PrinterSettings = Me.Lista_repartizare_centre_cost_PrinterSettings
        Me.Page1.Report = Me
        Me.Page1.Watermark = Me.Page1_Watermark
        Me.ReportTitle1.Page = Me.Page1
        Me.ReportTitle1.Parent = Me.Page1
        Me.Text2.Page = Me.Page1
        Me.Text2.Parent = Me.ReportTitle1
        Me.Text46.Page = Me.Page1
        Me.Text46.Parent = Me.ReportTitle1
        Me.Text47.Page = Me.Page1
        Me.Text47.Parent = Me.ReportTitle1
        Me.Text55.Page = Me.Page1
        Me.Text55.Parent = Me.ReportTitle1
        Me.Text56.Page = Me.Page1
        Me.Text56.Parent = Me.ReportTitle1
        Me.Text20.Page = Me.Page1
        Me.Text20.Parent = Me.ReportTitle1
        Me.PageFooter1.Page = Me.Page1
        Me.PageFooter1.Parent = Me.Page1
        Me.PageHeader1.Page = Me.Page1
        Me.PageHeader1.Parent = Me.Page1
        Me.Text4.Page = Me.Page1
        Me.Text4.Parent = Me.PageHeader1
        Me.Text6.Page = Me.Page1
        Me.Text6.Parent = Me.PageHeader1
        Me.Text8.Page = Me.Page1
        Me.Text8.Parent = Me.PageHeader1
        Me.Text7.Page = Me.Page1
        Me.Text7.Parent = Me.PageHeader1
        Me.Text3.Page = Me.Page1
        Me.Text3.Parent = Me.PageHeader1
        Me.Text5.Page = Me.Page1
        Me.Text5.Parent = Me.PageHeader1
        Me.HorizontalLine1.Page = Me.Page1
        Me.HorizontalLine1.Parent = Me.PageHeader1
        Me.StartPointPrimitive1.Page = Me.Page1
        Me.StartPointPrimitive1.Parent = Me.PageHeader1
        Me.StartPointPrimitive2.Page = Me.Page1
        Me.StartPointPrimitive2.Parent = Me.PageHeader1
        Me.EndPointPrimitive2.Page = Me.Page1
        Me.EndPointPrimitive2.Parent = Me.PageHeader1
        Me.StartPointPrimitive6.Page = Me.Page1
        Me.StartPointPrimitive6.Parent = Me.PageHeader1
        Me.EndPointPrimitive6.Page = Me.Page1
        Me.EndPointPrimitive6.Parent = Me.PageHeader1
        Me.StartPointPrimitive7.Page = Me.Page1
        Me.StartPointPrimitive7.Parent = Me.PageHeader1
        Me.StartPointPrimitive9.Page = Me.Page1
        Me.StartPointPrimitive9.Parent = Me.PageHeader1
        Me.StartPointPrimitive10.Page = Me.Page1
        Me.StartPointPrimitive10.Parent = Me.PageHeader1
        Me.EndPointPrimitive10.Page = Me.Page1
        Me.EndPointPrimitive10.Parent = Me.PageHeader1
        Me.EndPointPrimitive9.Page = Me.Page1
        Me.EndPointPrimitive9.Parent = Me.PageHeader1
        Me.EndPointPrimitive7.Page = Me.Page1
        Me.EndPointPrimitive7.Parent = Me.PageHeader1
        Me.EndPointPrimitive1.Page = Me.Page1
        Me.EndPointPrimitive1.Parent = Me.PageHeader1
        Me.StartPointPrimitive4.Page = Me.Page1
        Me.StartPointPrimitive4.Parent = Me.PageHeader1
        Me.EndPointPrimitive4.Page = Me.Page1
        Me.EndPointPrimitive4.Parent = Me.PageHeader1
        Me.HorizontalLine5.Page = Me.Page1
        Me.HorizontalLine5.Parent = Me.PageHeader1
        Me.Text50.Page = Me.Page1
        Me.Text50.Parent = Me.Page1
        Me.Text51.Page = Me.Page1
        Me.InitializeComponent2()
    End Sub

    Public Sub InitializeComponent2()
        Me.Text51.Parent = Me.Page1
        Me.GroupHeader1.Page = Me.Page1
        Me.GroupHeader1.Parent = Me.Page1
        Me.Text18.Page = Me.Page1
        Me.Text18.Parent = Me.GroupHeader1
        Me.Text19.Page = Me.Page1
        Me.Text19.Parent = Me.GroupHeader1
        Me.Text22.Page = Me.Page1
        Me.Text22.Parent = Me.GroupHeader1
        Me.Data1.Page = Me.Page1
        Me.Data1.Parent = Me.Page1
        Me.Text12.Page = Me.Page1
        Me.Text12.Parent = Me.Data1
        Me.Text13.Page = Me.Page1
        Me.Text13.Parent = Me.Data1
        Me.Text14.Page = Me.Page1
        Me.Text14.Parent = Me.Data1
        Me.Text15.Page = Me.Page1
        Me.Text15.Parent = Me.Data1
        Me.Text9.Page = Me.Page1
        Me.Text9.Parent = Me.Data1
        Me.Text10.Page = Me.Page1
        Me.Text10.Parent = Me.Data1
        Me.Text17.Page = Me.Page1
        Me.Text17.Parent = Me.Data1
        Me.GroupFooter1.Page = Me.Page1
        Me.GroupFooter1.Parent = Me.Page1
        Me.Panel1.Page = Me.Page1
        Me.Panel1.Parent = Me.GroupFooter1
        Me.Text37.Page = Me.Page1
        Me.Text37.Parent = Me.Panel1
        Me.Text11.Page = Me.Page1
        Me.Text11.Parent = Me.Panel1
        Me.Text23.Page = Me.Page1
        Me.Text23.Parent = Me.Panel1
        Me.Text24.Page = Me.Page1
        Me.Text24.Parent = Me.Panel1
        Me.Text21.Page = Me.Page1
        Me.Text21.Parent = Me.GroupFooter1
        Me.ReportSummary1.Page = Me.Page1
        Me.ReportSummary1.Parent = Me.Page1
        Me.Panel2.Page = Me.Page1
        Me.Panel2.Parent = Me.ReportSummary1
        Me.Text33.Page = Me.Page1
        Me.Text33.Parent = Me.Panel2
        Me.Text42.Page = Me.Page1
        Me.Text42.Parent = Me.Panel2
        Me.Text16.Page = Me.Page1
        Me.Text16.Parent = Me.Panel2
        Me.VerticalLine1.Page = Me.Page1
        Me.VerticalLine1.Parent = Me.Page1
        Me.VerticalLine2.Page = Me.Page1
        Me.VerticalLine2.Parent = Me.Page1
        Me.VerticalLine6.Page = Me.Page1
        Me.VerticalLine6.Parent = Me.Page1
        Me.VerticalLine7.Page = Me.Page1
        Me.VerticalLine7.Parent = Me.Page1
        Me.VerticalLine9.Page = Me.Page1
        Me.VerticalLine9.Parent = Me.Page1
        Me.VerticalLine10.Page = Me.Page1
        Me.VerticalLine10.Parent = Me.Page1
        Me.VerticalLinePrimitive2.Page = Me.Page1
        Me.VerticalLinePrimitive2.Parent = Me.Page1
        AddHandler Me.GroupHeader1.BeginRender, New System.EventHandler(AddressOf Me.GroupHeader1__BeginRender)
        AddHandler Me.GroupHeader1.EndRender, New System.EventHandler(AddressOf Me.GroupHeader1__EndRender)
        AddHandler Me.Data1.BeginRender, New System.EventHandler(AddressOf Me.Data1__BeginRender)
        AddHandler Me.Data1.EndRender, New System.EventHandler(AddressOf Me.Data1__EndRender)
        AddHandler Me.Data1.Rendering, New System.EventHandler(AddressOf Me.Data1__Rendering)
        AddHandler Me.EndRender, New System.EventHandler(AddressOf Me.Lista_repartizare_centre_costWordsToEnd__EndRender)
        Me.AggregateFunctions = New Object() {Me.Text37_Sum, Me.Text11_Sum, Me.Text42_Sum, Me.Text16_Sum}
        Me.ReportTitle1.Components.Clear()
        Me.ReportTitle1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text2, Me.Text46, Me.Text47, Me.Text55, Me.Text56, Me.Text20})
        Me.PageHeader1.Components.Clear()
        Me.PageHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text4, Me.Text6, Me.Text8, Me.Text7, Me.Text3, Me.Text5, Me.HorizontalLine1, Me.StartPointPrimitive1, Me.StartPointPrimitive2, Me.EndPointPrimitive2, Me.StartPointPrimitive6, Me.EndPointPrimitive6, Me.StartPointPrimitive7, Me.StartPointPrimitive9, Me.StartPointPrimitive10, Me.EndPointPrimitive10, Me.EndPointPrimitive9, Me.EndPointPrimitive7, Me.EndPointPrimitive1, Me.StartPointPrimitive4, Me.EndPointPrimitive4, Me.HorizontalLine5})
        Me.GroupHeader1.Components.Clear()
        Me.GroupHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text18, Me.Text19, Me.Text22})
        Me.Data1.Components.Clear()
        Me.Data1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text12, Me.Text13, Me.Text14, Me.Text15, Me.Text9, Me.Text10, Me.Text17})
        Me.Panel1.Components.Clear()
        Me.Panel1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text37, Me.Text11, Me.Text23, Me.Text24})
        Me.GroupFooter1.Components.Clear()
        Me.GroupFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Panel1, Me.Text21})
        Me.Panel2.Components.Clear()
        Me.Panel2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text33, Me.Text42, Me.Text16})
        Me.ReportSummary1.Components.Clear()
        Me.ReportSummary1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Panel2})
        Me.Page1.Components.Clear()
        Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.ReportTitle1, Me.PageFooter1, Me.PageHeader1, Me.Text50, Me.Text51, Me.GroupHeader1, Me.Data1, Me.GroupFooter1, Me.ReportSummary1, Me.VerticalLine1, Me.VerticalLine2, Me.VerticalLine6, Me.VerticalLine7, Me.VerticalLine9, Me.VerticalLine10, Me.VerticalLinePrimitive2})
        Me.Pages.Clear()
        Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})
        Me.wtbl.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("VEN", "VEN", "VEN", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("CHELT", "CHELT", "CHELT", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("DATA", "DATA", "DATA", GetType(Date)), New Stimulsoft.Report.Dictionary.StiDataColumn("NUMAR", "NUMAR", "NUMAR", GetType(Long)), New Stimulsoft.Report.Dictionary.StiDataColumn("DEN_CF", "DEN_CF", "DEN_CF", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_SCC", "ID_SCC", "ID_SCC", GetType(Long)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_CF", "ID_CF", "ID_CF", GetType(Long)), New Stimulsoft.Report.Dictionary.StiDataColumn("DEN_CCOST", "DEN_CCOST", "DEN_CCOST", GetType(String))})
        Me.DataSources.Add(Me.wtbl)
    End Sub
#End Region
End Class
