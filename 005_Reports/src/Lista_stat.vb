' Builds a printed list report on the Stimulsoft engine. It declares a page with a report title
' band, page header and footer bands, a data band between a group header and group footer, and a
' report summary band. Each group footer and summary total is paired with a decimal sum function.
' Text components get their content from the GetValue handlers below. Each handler sets e.Value to
' a fixed caption or to one of the public string fields, so those fields need their values before
' the report renders for the captions to show them.
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Dictionary

Partial Public Class Lista_stat
  Inherits StiReport

  ''' <summary>
  ''' The fields from here down to pColVech are public so that code holding a report instance can
  ''' set them before rendering. Among the handlers shown, only varTitlu, var_densoc, var_cf,
  ''' vAdresa, var_denSP1, var_denSP4, var_an and var_pr_som are read. A string field left as
  ''' Nothing renders as empty text.
  ''' </summary>
  Public varTitlu As String
  ''' <summary>
  ''' Read as an integer with CInt in Text32__GetValue. The value must therefore hold a number such
  ''' as "2018", because an empty or non-numeric string makes CInt throw when that header is
  ''' evaluated.
  ''' </summary>
  Public var_an As String
  Public var_cf As String
  Public var_densoc As String
  ''' <summary>
  ''' Goes into the "Som.x%" caption exactly as stored, with no formatting applied. A value of "0.5"
  ''' gives "Som.0.5%".
  ''' </summary>
  Public var_pr_som As String
  Public txtSan As String
  Public wSemnat1 As String
  Public wSemnat2 As String
  Public wSemnat3 As String
  Public wSemnat4 As String
  Public wShowLuna As Integer
  ''' <summary>
  ''' Supply the captions for the variable column headers. Text22 shows var_denSP1 and Text23 shows
  ''' var_denSP4. None of the shown handlers read var_denSP2 or var_denSP3.
  ''' </summary>
  Public var_denSP1 As String
  Public var_denSP2 As String
  Public var_denSP3 As String
  Public var_denSP4 As String
  Public var_NewPageGrp As Boolean
  Public wGrpNr As Integer
  Public var_denO75 As String
  Public vTxtSubgr As String
  Public vAdresa As String
  Public txtPens As String
  Public vDenRetP As String
  Public vDenO100 As String
  Public noGrpUnit As Integer
  Public varLA As String
  Public wSftExp As String
  Public pColVech As String
  ''' <summary>
  ''' The fields from here on hold references to the report's page, bands and components. Each
  ''' GetValue handler below is named after the component whose text it supplies, so Text7__GetValue
  ''' fills Text7.
  ''' </summary>
  Public Page1 As StiPage
  Public ReportTitle1 As StiReportTitleBand
  Public Text7 As StiText
  Public Text46 As StiText
  Public Text47 As StiText
  Public Text179 As StiText
  Public PageFooter1 As StiPageFooterBand
  Public PageHeader1 As StiPageHeaderBand
  Public Text3 As StiText
  Public Text4 As StiText
  Public Text5 As StiText
  Public Text18 As StiText
  Public Text22 As StiText
  Public Text23 As StiText
  Public Text26 As StiText
  Public Text28 As StiText
  Public Text32 As StiText
  Public Text33 As StiText
  Public Text34 As StiText
  Public Text35 As StiText
  Public Text37 As StiText
  Public Text38 As StiText
  Public Text58 As StiText
  Public Text59 As StiText
  Public Text60 As StiText
  Public Text61 As StiText
  Public Text62 As StiText
  Public Text20 As StiText
  Public Text63 As StiText
  Public Text21 As StiText
  Public Text64 As StiText
  Public Text65 As StiText
  Public Text66 As StiText
  Public Text29 As StiText
  Public Text67 As StiText
  Public Text68 As StiText
  Public Text69 As StiText
  Public Text70 As StiText
  Public Text71 As StiText
  Public Text72 As StiText
  Public Text73 As StiText
  Public Text74 As StiText
  Public Text75 As StiText
  Public Text36 As StiText
  Public Text159 As StiText
  Public Text166 As StiText
  Public Text170 As StiText
  Public Text181 As StiText
  Public Text184 As StiText
  Public Text25 As StiText
  Public Text30 As StiText
  ''' <summary>
  ''' The start and end point primitives come in pairs sharing a number, such as
  ''' StartPointPrimitive4 and EndPointPrimitive4, and each pair marks the two ends of one drawn
  ''' element.
  ''' </summary>
  Public StartPointPrimitive3 As StiStartPointPrimitive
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
  Public StartPointPrimitive10 As StiStartPointPrimitive
  Public StartPointPrimitive9 As StiStartPointPrimitive
  Public EndPointPrimitive9 As StiEndPointPrimitive
  Public EndPointPrimitive10 As StiEndPointPrimitive
  Public EndPointPrimitive11 As StiEndPointPrimitive
  Public StartPointPrimitive12 As StiStartPointPrimitive
  Public EndPointPrimitive12 As StiEndPointPrimitive
  Public EndPointPrimitive3 As StiEndPointPrimitive
  Public StartPointPrimitive13 As StiStartPointPrimitive
  Public EndPointPrimitive13 As StiEndPointPrimitive
  Public StartPointPrimitive14 As StiStartPointPrimitive
  Public EndPointPrimitive14 As StiEndPointPrimitive
  Public StartPointPrimitive15 As StiStartPointPrimitive
  Public StartPointPrimitive31 As StiStartPointPrimitive
  Public StartPointPrimitive1 As StiStartPointPrimitive
  Public EndPointPrimitive31 As StiEndPointPrimitive
  Public EndPointPrimitive1 As StiEndPointPrimitive
  Public EndPointPrimitive15 As StiEndPointPrimitive
  Public StartPointPrimitive11 As StiStartPointPrimitive
  Public Text44 As StiText
  Public Text45 As StiText
  Public Text167 As StiText
  ''' <summary>
  ''' The group header, data band and group footer form the body. Data1 repeats once per row, while
  ''' the header and footer wrap each group of rows.
  ''' </summary>
  Public GroupHeader1 As StiGroupHeaderBand
  Public Panel1 As StiPanel
  Public Text88 As StiText
  Public Text90 As StiText
  ''' <summary>
  ''' Data1 is the band that repeats for each row of the stat data source.
  ''' </summary>
  Public Data1 As StiDataBand
  Public Text2 As StiText
  Public Text9 As StiText
  Public Text19 As StiText
  Public Text24 As StiText
  Public Text27 As StiText
  Public Text1 As StiText
  Public Text8 As StiText
  Public Text10 As StiText
  Public Text11 As StiText
  Public Text14 As StiText
  Public Text15 As StiText
  Public Text76 As StiText
  Public Text77 As StiText
  Public Text78 As StiText
  Public Text79 As StiText
  Public Text80 As StiText
  Public Text81 As StiText
  Public Text82 As StiText
  Public Text12 As StiText
  Public Text13 As StiText
  Public Text16 As StiText
  Public Text17 As StiText
  Public Text31 As StiText
  Public Text39 As StiText
  Public Text41 As StiText
  Public Text42 As StiText
  Public Text48 As StiText
  Public Text49 As StiText
  Public Text50 As StiText
  Public Text51 As StiText
  Public Text52 As StiText
  Public Text53 As StiText
  Public Text54 As StiText
  Public Text55 As StiText
  Public Text56 As StiText
  Public Text57 As StiText
  Public Text83 As StiText
  Public Text84 As StiText
  Public Text85 As StiText
  Public Text86 As StiText
  Public Text87 As StiText
  Public Text6 As StiText
  Public Text151 As StiText
  Public Text158 As StiText
  Public Text161 As StiText
  Public Text162 As StiText
  Public Text163 As StiText
  Public Text164 As StiText
  Public Text165 As StiText
  Public Text169 As StiText
  Public Text174 As StiText
  Public Text175 As StiText
  Public Text176 As StiText
  Public Text177 As StiText
  Public Text180 As StiText
  Public Text183 As StiText
  Public Text187 As StiText
  Public Text188 As StiText
  Public Text189 As StiText
  Public Text190 As StiText
  Public Text40 As StiText
  Public Text171 As StiText
  Public Text182 As StiText
  Public HorizontalLine2 As StiHorizontalLinePrimitive
  Public StartPointPrimitive2 As StiStartPointPrimitive
  Public EndPointPrimitive2 As StiEndPointPrimitive
  Public StartPointPrimitive17 As StiStartPointPrimitive
  Public EndPointPrimitive17 As StiEndPointPrimitive
  Public StartPointPrimitive18 As StiStartPointPrimitive
  Public EndPointPrimitive18 As StiEndPointPrimitive
  Public StartPointPrimitive19 As StiStartPointPrimitive
  Public EndPointPrimitive19 As StiEndPointPrimitive
  Public StartPointPrimitive20 As StiStartPointPrimitive
  Public EndPointPrimitive20 As StiEndPointPrimitive
  Public StartPointPrimitive21 As StiStartPointPrimitive
  Public EndPointPrimitive21 As StiEndPointPrimitive
  Public StartPointPrimitive22 As StiStartPointPrimitive
  Public EndPointPrimitive22 As StiEndPointPrimitive
  Public StartPointPrimitive23 As StiStartPointPrimitive
  Public EndPointPrimitive23 As StiEndPointPrimitive
  Public StartPointPrimitive24 As StiStartPointPrimitive
  Public EndPointPrimitive24 As StiEndPointPrimitive
  Public StartPointPrimitive25 As StiStartPointPrimitive
  Public EndPointPrimitive25 As StiEndPointPrimitive
  Public StartPointPrimitive26 As StiStartPointPrimitive
  Public EndPointPrimitive26 As StiEndPointPrimitive
  Public StartPointPrimitive27 As StiStartPointPrimitive
  Public EndPointPrimitive27 As StiEndPointPrimitive
  Public StartPointPrimitive28 As StiStartPointPrimitive
  Public EndPointPrimitive28 As StiEndPointPrimitive
  Public StartPointPrimitive29 As StiStartPointPrimitive
  Public EndPointPrimitive29 As StiEndPointPrimitive
  Public StartPointPrimitive30 As StiStartPointPrimitive
  Public EndPointPrimitive30 As StiEndPointPrimitive
  Public HorizontalLine1 As StiHorizontalLinePrimitive
  ''' <summary>
  ''' The group footer's totals follow a naming pattern: each TextN that shows a total has a
  ''' TextN_Sum decimal sum function next to it, which accumulates that column over the rows of the
  ''' current group. Some text fields here, such as Text89, Text99 and Text153, have no sum paired
  ''' with them.
  ''' </summary>
  Public GroupFooter1 As StiGroupFooterBand
  Public Text89 As StiText
  Public Text91 As StiText
  ''' <summary>
  ''' Decimal sum functions accumulate Decimal values. Columns summed this way should yield numbers
  ''' that convert to Decimal.
  ''' </summary>
  Public Text91_Sum As StiSumDecimalFunctionService
  Public Text92 As StiText
  Public Text92_Sum As StiSumDecimalFunctionService
  Public Text93 As StiText
  Public Text93_Sum As StiSumDecimalFunctionService
  Public Text94 As StiText
  Public Text94_Sum As StiSumDecimalFunctionService
  Public Text99 As StiText
  Public Text100 As StiText
  Public Text100_Sum As StiSumDecimalFunctionService
  Public Text101 As StiText
  Public Text101_Sum As StiSumDecimalFunctionService
  Public Text102 As StiText
  Public Text102_Sum As StiSumDecimalFunctionService
  Public Text106 As StiText
  Public Text106_Sum As StiSumDecimalFunctionService
  Public Text107 As StiText
  Public Text107_Sum As StiSumDecimalFunctionService
  Public Text108 As StiText
  Public Text108_Sum As StiSumDecimalFunctionService
  Public Text109 As StiText
  Public Text109_Sum As StiSumDecimalFunctionService
  Public Text111 As StiText
  Public Text111_Sum As StiSumDecimalFunctionService
  Public Text112 As StiText
  Public Text112_Sum As StiSumDecimalFunctionService
  Public Text113 As StiText
  Public Text113_Sum As StiSumDecimalFunctionService
  Public Text114 As StiText
  Public Text114_Sum As StiSumDecimalFunctionService
  Public Text115 As StiText
  Public Text115_Sum As StiSumDecimalFunctionService
  Public Text116 As StiText
  Public Text116_Sum As StiSumDecimalFunctionService
  Public Text117 As StiText
  Public Text117_Sum As StiSumDecimalFunctionService
  Public Text118 As StiText
  Public Text118_Sum As StiSumDecimalFunctionService
  Public Text119 As StiText
  Public Text119_Sum As StiSumDecimalFunctionService
  Public Text120 As StiText
  Public Text120_Sum As StiSumDecimalFunctionService
  Public Text121 As StiText
  Public Text121_Sum As StiSumDecimalFunctionService
  Public Text122 As StiText
  Public Text122_Sum As StiSumDecimalFunctionService
  Public Text123 As StiText
  Public Text123_Sum As StiSumDecimalFunctionService
  Public Text124 As StiText
  Public Text124_Sum As StiSumDecimalFunctionService
  Public Text125 As StiText
  Public Text125_Sum As StiSumDecimalFunctionService
  Public Text126 As StiText
  Public Text126_Sum As StiSumDecimalFunctionService
  Public Text127 As StiText
  Public Text127_Sum As StiSumDecimalFunctionService
  Public Text153 As StiText
  Public Text185 As StiText
  Public Text185_Sum As StiSumDecimalFunctionService
  Public Text110 As StiText
  Public Text110_Sum As StiSumDecimalFunctionService
  Public Text172 As StiText
  Public Text172_Sum As StiSumDecimalFunctionService
  Public Text150 As StiText
  Public Text150_Sum As StiSumDecimalFunctionService
  Public Text157 As StiText
  Public Text157_Sum As StiSumDecimalFunctionService
  ''' <summary>
  ''' The report summary band uses the same TextN and TextN_Sum pairing as the group footer. Its
  ''' sums cover the whole report rather than one group.
  ''' </summary>
  Public ReportSummary1 As StiReportSummaryBand
  Public Text43 As StiText
  Public Text95 As StiText
  Public Text95_Sum As StiSumDecimalFunctionService
  Public Text97 As StiText
  Public Text97_Sum As StiSumDecimalFunctionService
  Public Text98 As StiText
  Public Text98_Sum As StiSumDecimalFunctionService
  Public Text104 As StiText
  Public Text104_Sum As StiSumDecimalFunctionService
  Public Text105 As StiText
  Public Text105_Sum As StiSumDecimalFunctionService
  Public Text129 As StiText
  Public Text129_Sum As StiSumDecimalFunctionService
  Public Text130 As StiText
  Public Text130_Sum As StiSumDecimalFunctionService
  Public Text133 As StiText
  Public Text133_Sum As StiSumDecimalFunctionService
  Public Text135 As StiText
  Public Text135_Sum As StiSumDecimalFunctionService
  Public Text136 As StiText
  Public Text136_Sum As StiSumDecimalFunctionService
  Public Text138 As StiText
  Public Text138_Sum As StiSumDecimalFunctionService
  Public Text139 As StiText
  Public Text139_Sum As StiSumDecimalFunctionService
  Public Text140 As StiText
  Public Text140_Sum As StiSumDecimalFunctionService
  Public Text141 As StiText
  Public Text141_Sum As StiSumDecimalFunctionService
  Public Text143 As StiText
  Public Text143_Sum As StiSumDecimalFunctionService
  Public Text144 As StiText
  Public Text144_Sum As StiSumDecimalFunctionService
  Public Text146 As StiText
  Public Text146_Sum As StiSumDecimalFunctionService
  Public Text147 As StiText
  Public Text147_Sum As StiSumDecimalFunctionService
  Public Text149 As StiText
  Public Text149_Sum As StiSumDecimalFunctionService
  Public Text152 As StiText
  Public Text154 As StiText
  Public Text155 As StiText
  Public Text156 As StiText
  Public Text173 As StiText
  Public Text173_Sum As StiSumDecimalFunctionService
  Public Text178 As StiText
  Public Text186 As StiText
  Public Text186_Sum As StiSumDecimalFunctionService
  Public Text132 As StiText
  Public Text132_Sum As StiSumDecimalFunctionService
  Public Text96 As StiText
  Public Text96_Sum As StiSumDecimalFunctionService
  Public Text103 As StiText
  Public Text103_Sum As StiSumDecimalFunctionService
  Public Text128 As StiText
  Public Text128_Sum As StiSumDecimalFunctionService
  Public Text131 As StiText
  Public Text131_Sum As StiSumDecimalFunctionService
  Public Text134 As StiText
  Public Text134_Sum As StiSumDecimalFunctionService
  Public Text137 As StiText
  Public Text137_Sum As StiSumDecimalFunctionService
  Public Text142 As StiText
  Public Text142_Sum As StiSumDecimalFunctionService
  Public Text145 As StiText
  Public Text145_Sum As StiSumDecimalFunctionService
  Public Text148 As StiText
  Public Text148_Sum As StiSumDecimalFunctionService
  Public Text160 As StiText
  Public Text160_Sum As StiSumDecimalFunctionService
  Public Text168 As StiText
  Public Text168_Sum As StiSumDecimalFunctionService
  ''' <summary>
  ''' The lines and rectangle here are drawn primitives that mark out the table's borders.
  ''' </summary>
  Public HorizontalLine3 As StiHorizontalLinePrimitive
  Public Rectangle1 As StiRectanglePrimitive
  Public VerticalLine2 As StiVerticalLinePrimitive
  Public VerticalLine3 As StiVerticalLinePrimitive
  Public VerticalLine4 As StiVerticalLinePrimitive
  Public VerticalLine5 As StiVerticalLinePrimitive
  Public VerticalLine6 As StiVerticalLinePrimitive
  Public VerticalLine7 As StiVerticalLinePrimitive
  Public VerticalLine8 As StiVerticalLinePrimitive
  Public VerticalLine9 As StiVerticalLinePrimitive
  Public VerticalLine10 As StiVerticalLinePrimitive
  Public VerticalLine11 As StiVerticalLinePrimitive
  Public VerticalLine12 As StiVerticalLinePrimitive
  Public VerticalLine13 As StiVerticalLinePrimitive
  Public VerticalLine14 As StiVerticalLinePrimitive
  Public VerticalLine1 As StiVerticalLinePrimitive
  Public VerticalLine16 As StiVerticalLinePrimitive
  Public VerticalLine17 As StiVerticalLinePrimitive
  Public VerticalLine18 As StiVerticalLinePrimitive
  Public VerticalLine19 As StiVerticalLinePrimitive
  Public VerticalLine20 As StiVerticalLinePrimitive
  Public VerticalLine21 As StiVerticalLinePrimitive
  Public VerticalLine22 As StiVerticalLinePrimitive
  Public VerticalLine23 As StiVerticalLinePrimitive
  Public VerticalLine24 As StiVerticalLinePrimitive
  Public VerticalLine25 As StiVerticalLinePrimitive
  Public VerticalLine26 As StiVerticalLinePrimitive
  Public VerticalLine27 As StiVerticalLinePrimitive
  Public VerticalLine28 As StiVerticalLinePrimitive
  Public VerticalLine29 As StiVerticalLinePrimitive
  Public VerticalLine30 As StiVerticalLinePrimitive
  ''' <summary>
  ''' Watermark settings for Page1.
  ''' </summary>
  Public Page1_Watermark As StiWatermark
  ''' <summary>
  ''' Printer settings for this report class.
  ''' </summary>
  Public Lista_stat_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings
  ''' <summary>
  ''' Typed data source for the rows that Data1 iterates over.
  ''' </summary>
  Public stat As statDataSource

  ''' <summary>
  ''' The constructor does nothing but call InitializeComponent. A fresh instance is therefore ready
  ''' for its public fields to be set before the report is rendered.
  ''' </summary>
  Public Sub New()
    InitializeComponent()
  End Sub

  ''' <summary>
  ''' Sets the title text from varTitlu. The value passes through the report's ToString with the
  ''' component as sender, so the result is always a string.
  ''' </summary>
  Public Sub Text7__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = ToString(sender, varTitlu, True)
  End Sub

  ''' <summary>
  ''' Shows var_densoc through the same ToString conversion as the title.
  ''' </summary>
  Public Sub Text46__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = ToString(sender, var_densoc, True)
  End Sub

  ''' <summary>
  ''' Puts a fixed label in front of var_cf. With var_cf = "123" the text becomes "Cod fiscal :
  ''' 123", and if var_cf is Nothing only the label and its spaces remain.
  ''' </summary>
  Public Sub Text47__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = "Cod fiscal : " + ToString(sender, var_cf, True)
  End Sub

  ''' <summary>
  ''' Shows vAdresa unchanged apart from the ToString conversion.
  ''' </summary>
  Public Sub Text179__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = ToString(sender, vAdresa, True)
  End Sub

  ''' <summary>
  ''' Fixed column caption. Like every constant caption here, it ignores the data and the public
  ''' fields.
  ''' </summary>
  Public Sub Text3__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = "Nr.crt"
  End Sub

  Public Sub Text4__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = "Sl.Inc."
  End Sub

  Public Sub Text5__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = "Nume si Prenume"
  End Sub

  ''' <summary>
  ''' A single cell carries two captions separated by a vertical bar, so both labels share one
  ''' header cell.
  ''' </summary>
  Public Sub Text18__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = "Z.CO |Z.CM"
  End Sub

  ''' <summary>
  ''' The caption for this column comes from var_denSP1, so the header text can change per run
  ''' without changing the layout.
  ''' </summary>
  Public Sub Text22__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = ToString(sender, var_denSP1, True)
  End Sub

  ''' <summary>
  ''' Uses var_denSP4. var_denSP2 and var_denSP3 do not feed a header through any handler shown
  ''' here.
  ''' </summary>
  Public Sub Text23__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = ToString(sender, var_denSP4, True)
  End Sub

  Public Sub Text26__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = "Alt.Or/Suma"
  End Sub

  Public Sub Text28__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = "Prime"
  End Sub

  ''' <summary>
  ''' Chooses the caption from the year in var_an. Above 2017 it is "Comp.ctr."; otherwise it is
  ''' "Som." followed by var_pr_som and "%". With var_an = "2018" the caption is "Comp.ctr."; with
  ''' var_an = "2017" and var_pr_som = "2" it is "Som.2%". IIF evaluates both branches before
  ''' choosing, so the concatenation with var_pr_som runs even when it is not used. Two line breaks
  ''' are then appended after the chosen text.
  ''' </summary>
  Public Sub Text32__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = ToString(sender, IIF(CInt(var_an) > 2017, "Comp.ctr.", "Som." & var_pr_som & "%"), True) & vbCrLf & vbCrLf
  End Sub

  Public Sub Text33__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = "Venit Net"
  End Sub

  Public Sub Text34__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = "Ajut.deces"
  End Sub

  Public Sub Text35__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = "Sum.avans"
  End Sub

  ''' <summary>
  ''' Constant caption for the remaining-to-pay column, displayed in upper case. Changing it affects
  ''' only the header, not any computed value.
  ''' </summary>
  Public Sub Text37__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = "REST PLATA"
  End Sub

  ''' <summary>
  ''' Constant caption for the card-balance column, in the same upper-case style as "REST PLATA"
  ''' just above.
  ''' </summary>
  Public Sub Text38__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = "REST CARD"
  End Sub

  ''' <summary>
  ''' One caption covers two stacked values, the slash separating the two labels in the same way as
  ''' the other combined headers.
  ''' </summary>
  Public Sub Text58__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = "Marca / Functia"
  End Sub

  ''' <summary>
  ''' Last of the fixed page-header captions. It pairs two labels with a slash in a single cell,
  ''' following the same convention as the other combined headers.
  ''' </summary>
  Public Sub Text59__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = "Zile/OreLuc."
  End Sub

End Class
