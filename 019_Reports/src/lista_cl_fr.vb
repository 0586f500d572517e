' Builds a Stimulsoft report that prints a journal-style register. A title block is filled from
' public string fields that the caller sets before rendering, followed by a fixed column header,
' one data row per record of wtbl, and a summary row with four column totals. Each row's values
' come from wtbl through GetValue handlers, and the _Conditions handlers hide amounts that are
' exactly zero. The totals depend on a three-step order on Data1: BeginRender resets four sum
' accumulators, Rendering adds the current row, and EndRender rebinds the total texts to
' _GetValue_End functions that format the finished sums. The footer page counter is deferred the
' same way through Lista_Cl_FrWordsToEnd__EndRender.
Imports System.Drawing
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports System.Drawing.Printing

Partial Public Class Lista_Cl_Fr
  Inherits Stimulsoft.Report.StiReport

  ''' <summary>
  ''' The caller assigns var_densoc and var_cf before rendering; Text46 prints var_densoc as it is,
  ''' and Text47 puts a fixed label in front of var_cf.
  ''' </summary>
  Public var_densoc, var_cf As String
  ''' <summary>
  ''' varPer, vAdresa and vCapital map one-to-one onto Text6, Text131 and Text132 with no added
  ''' text, so any label or formatting must already be in the string the caller assigns.
  ''' </summary>
  Public varData, varPer, vAdresa, vCapital As String

  Public Page1 As Stimulsoft.Report.Components.StiPage
  Public ReportTitle1 As Stimulsoft.Report.Components.StiReportTitleBand
  Public Text7 As Stimulsoft.Report.Components.StiText
  Public Text46 As Stimulsoft.Report.Components.StiText
  Public Text47 As Stimulsoft.Report.Components.StiText
  Public Text6 As Stimulsoft.Report.Components.StiText
  Public Text131 As Stimulsoft.Report.Components.StiText
  Public Text132 As Stimulsoft.Report.Components.StiText
  Public PageFooter1 As Stimulsoft.Report.Components.StiPageFooterBand
  Public Text44 As Stimulsoft.Report.Components.StiText
  Public Text45 As Stimulsoft.Report.Components.StiText
  Public PageHeaderBand1 As Stimulsoft.Report.Components.StiPageHeaderBand
  Public Text3 As Stimulsoft.Report.Components.StiText
  Public Text5 As Stimulsoft.Report.Components.StiText
  Public Text2 As Stimulsoft.Report.Components.StiText
  Public Text4 As Stimulsoft.Report.Components.StiText
  Public Text11 As Stimulsoft.Report.Components.StiText
  Public Text13 As Stimulsoft.Report.Components.StiText
  Public Text14 As Stimulsoft.Report.Components.StiText
  Public Text15 As Stimulsoft.Report.Components.StiText
  Public Text17 As Stimulsoft.Report.Components.StiText
  Public Text30 As Stimulsoft.Report.Components.StiText
  ''' <summary>
  ''' The line, start-point and end-point primitives are layout only; no handler in this class reads
  ''' or changes them.
  ''' </summary>
  Public HorizontalLinePrimitive1 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
  Public HorizontalLine2 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
  Public StartPointPrimitive1 As Stimulsoft.Report.Components.StiStartPointPrimitive
  Public EndPointPrimitive1 As Stimulsoft.Report.Components.StiEndPointPrimitive
  Public StartPointPrimitive2 As Stimulsoft.Report.Components.StiStartPointPrimitive
  Public EndPointPrimitive2 As Stimulsoft.Report.Components.StiEndPointPrimitive
  Public StartPointPrimitive3 As Stimulsoft.Report.Components.StiStartPointPrimitive
  Public EndPointPrimitive3 As Stimulsoft.Report.Components.StiEndPointPrimitive
  Public StartPointPrimitive4 As Stimulsoft.Report.Components.StiStartPointPrimitive
  Public EndPointPrimitive4 As Stimulsoft.Report.Components.StiEndPointPrimitive
  Public StartPointPrimitive5 As Stimulsoft.Report.Components.StiStartPointPrimitive
  Public EndPointPrimitive5 As Stimulsoft.Report.Components.StiEndPointPrimitive
  Public StartPointPrimitive6 As Stimulsoft.Report.Components.StiStartPointPrimitive
  Public EndPointPrimitive6 As Stimulsoft.Report.Components.StiEndPointPrimitive
  Public StartPointPrimitive7 As Stimulsoft.Report.Components.StiStartPointPrimitive
  Public EndPointPrimitive7 As Stimulsoft.Report.Components.StiEndPointPrimitive
  Public StartPointPrimitive8 As Stimulsoft.Report.Components.StiStartPointPrimitive
  Public EndPointPrimitive8 As Stimulsoft.Report.Components.StiEndPointPrimitive
  Public StartPointPrimitive9 As Stimulsoft.Report.Components.StiStartPointPrimitive
  Public EndPointPrimitive9 As Stimulsoft.Report.Components.StiEndPointPrimitive
  Public HorizontalLine1 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
  Public Data1 As Stimulsoft.Report.Components.StiDataBand
  Public Text1 As Stimulsoft.Report.Components.StiText
  Public Text16 As Stimulsoft.Report.Components.StiText
  Public Text25 As Stimulsoft.Report.Components.StiText
  Public Text28 As Stimulsoft.Report.Components.StiText
  Public Text19 As Stimulsoft.Report.Components.StiText
  Public Text20 As Stimulsoft.Report.Components.StiText
  Public Text21 As Stimulsoft.Report.Components.StiText
  Public Text26 As Stimulsoft.Report.Components.StiText
  Public HorizontalLinePrimitive3 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
  Public EndPointPrimitive10 As Stimulsoft.Report.Components.StiEndPointPrimitive
  Public EndPointPrimitive11 As Stimulsoft.Report.Components.StiEndPointPrimitive
  Public EndPointPrimitive12 As Stimulsoft.Report.Components.StiEndPointPrimitive
  Public EndPointPrimitive13 As Stimulsoft.Report.Components.StiEndPointPrimitive
  Public EndPointPrimitive14 As Stimulsoft.Report.Components.StiEndPointPrimitive
  Public EndPointPrimitive15 As Stimulsoft.Report.Components.StiEndPointPrimitive
  Public StartPointPrimitive10 As Stimulsoft.Report.Components.StiStartPointPrimitive
  Public StartPointPrimitive11 As Stimulsoft.Report.Components.StiStartPointPrimitive
  Public StartPointPrimitive12 As Stimulsoft.Report.Components.StiStartPointPrimitive
  Public StartPointPrimitive13 As Stimulsoft.Report.Components.StiStartPointPrimitive
  Public StartPointPrimitive14 As Stimulsoft.Report.Components.StiStartPointPrimitive
  Public StartPointPrimitive15 As Stimulsoft.Report.Components.StiStartPointPrimitive
  Public ReportSummary1 As Stimulsoft.Report.Components.StiReportSummaryBand
  Public Text8 As Stimulsoft.Report.Components.StiText
  Public Text23 As Stimulsoft.Report.Components.StiText
  ''' <summary>
  ''' Each _Sum accumulator pairs with the Text field just above it and holds the running decimal
  ''' total for one column; it is meaningful only between Data1__BeginRender and the end of Data1
  ''' rendering.
  ''' </summary>
  Public Text23_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
  Public Text33 As Stimulsoft.Report.Components.StiText
  Public Text33_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
  Public Text34 As Stimulsoft.Report.Components.StiText
  Public Text34_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
  Public Text35 As Stimulsoft.Report.Components.StiText
  Public Text35_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
  Public VerticalLine1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
  Public VerticalLine2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
  Public VerticalLine3 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
  Public VerticalLine4 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
  Public VerticalLine5 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
  Public VerticalLine8 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
  Public VerticalLine13 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
  Public VerticalLinePrimitive1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
  Public VerticalLinePrimitive8 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
  Public VerticalLine12 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
  Public VerticalLine14 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
  Public VerticalLinePrimitive6 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
  Public VerticalLinePrimitive2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
  Public VerticalLinePrimitive3 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
  Public VerticalLinePrimitive4 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
  Public Page1_Watermark As Stimulsoft.Report.Components.StiWatermark
  Public Lista_Cl_Fr_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings
  ''' <summary>
  ''' wtbl exposes the current record of the data band; the handlers below read DATA, NR_ACT,
  ''' EXPLIC, INNU, INBA, PLNU and PLBA from it, so each value belongs to whichever row Data1 is on
  ''' when the handler runs.
  ''' </summary>
  Public wtbl As wtblDataSource

  Public Sub New()
    InitializeComponent()
  End Sub

  Public Sub Text7__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = "REGISTRU JURNAL DE INCASARI SI PLATI"
  End Sub

  Public Sub Text46__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = ToString(sender, var_densoc, True)
  End Sub

  Public Sub Text47__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    ' The label text is fixed here; only the part after it comes from var_cf.
    e.Value = "Cod fiscal : " + ToString(sender, var_cf, True)
  End Sub

  Public Sub Text6__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = ToString(sender, varPer, True)
  End Sub

  Public Sub Text131__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = ToString(sender, vAdresa, True)
  End Sub

  Public Sub Text132__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = ToString(sender, vCapital, True)
  End Sub

  Public Sub Text44__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    ' The value is only a placeholder expression kept on the printed component (StoreToPrinted),
    ' because TotalPageCount is not final while pages are still being produced;
    ' Text44_GetValue_End later supplies the real text.
    e.Value = "#%#pagina {PageNumber}/{TotalPageCount}"
    e.StoreToPrinted = True
  End Sub

  ''' <summary>
  ''' Runs after rendering, once PageNumber and TotalPageCount are known; for a component on page 2
  ''' of a 5-page report it returns "pagina 2/5".
  ''' </summary>
  Public Function Text44_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
    Dim temp As String
    temp = "pagina " + ToString(sender, PageNumber, True) + "/" + ToString(sender, TotalPageCount, True)
    Return temp
  End Function

  Public Sub Text45__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    ' The trailing CrLf adds an empty line after the credit text, and that line takes up space in
    ' the footer text box.
    e.Value = "(c) Firma Demo S.R.L.   www.firma-demo.example" & ControlChars.CrLf
  End Sub

  Public Sub Text3__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = "Nr.Crt."
  End Sub

  Public Sub Text5__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = "Data"
  End Sub

  Public Sub Text2__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = "Nr. Doc."
  End Sub

  Public Sub Text4__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    ' The CrLf splits the caption over two lines inside one header cell.
    e.Value = "Felul operatiunii" & ControlChars.CrLf & "(Explicatii)"
  End Sub

  Public Sub Text11__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = "Numerar"
  End Sub

  Public Sub Text13__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = "Banca"
  End Sub

  Public Sub Text14__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = "Plati"
  End Sub

  Public Sub Text15__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = "Incasari"
  End Sub

  Public Sub Text17__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    ' Repeats the caption of Text11; Text11/Text13 and Text17/Text30 are separate components, so
    ' changing one pair's caption leaves the other pair unchanged.
    e.Value = "Numerar"
  End Sub

  Public Sub Text30__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = "Banca"
  End Sub

  Public Sub Text1__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    ' Line is the running row number of the data band, so the third row prints "3.".
    e.Value = ToString(sender, Line, True) + "."
  End Sub

  Public Sub Text16__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    ' The null check goes through the report's null-values helper by column path; a null date
    ' prints a single space and never reaches TextFormat.
    If StiNullValuesHelper.IsNull(Me, "wtbl.DATA") Then
      e.Value = " "
    Else
      ' CheckExcelValue passes the raw value through before Text16's TextFormat applies, so the
      ' date layout is controlled by Text16's format settings, not here.
      e.Value = Text16.TextFormat.Format(CheckExcelValue(sender, wtbl.DATA))
    End If
  End Sub

  Public Sub Text25__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    ' Same null guard as Text16: a null document number prints a single space.
    If StiNullValuesHelper.IsNull(Me, "wtbl.NR_ACT") Then
      e.Value = " "
    Else
      e.Value = ToString(sender, wtbl.NR_ACT, True)
    End If
  End Sub

  Public Sub Text28__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    ' Unlike DATA and NR_ACT, EXPLIC has no null guard and goes straight to ToString.
    e.Value = ToString(sender, wtbl.EXPLIC, True)
  End Sub

  ''' <summary>
  ''' Evaluated for the INNU cell on each row. When the amount is exactly 0, it sets red text, a
  ''' transparent fill, Arial 8 and no border, then disables the component, so a zero amount is not
  ''' printed and the cell stays blank.
  ''' </summary>
  Private Sub Text19_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
    If wtbl.INNU = 0 Then
      CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
      CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
      StiConditionHelper.ApplyFont(sender, New Font("Arial", 8), StiConditionPermissions.All)
      CType(sender, IStiBorder).Border.Side = StiBorderSides.None
      CType(sender, StiComponent).Enabled = False
    End If

  End Sub

  Public Sub Text19__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    ' Formats every INNU value, zero included; hiding zeros happens only in Text19_Conditions.
    e.Value = Text19.TextFormat.Format(CheckExcelValue(sender, wtbl.INNU))
  End Sub

  ''' <summary>
  ''' Same zero rule as Text19_Conditions, applied to INBA. The four condition handlers are separate
  ''' copies, so a style change must be repeated in each.
  ''' </summary>
  Private Sub Text20_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
    If wtbl.INBA = 0 Then
      CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
      CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
      StiConditionHelper.ApplyFont(sender, New Font("Arial", 8), StiConditionPermissions.All)
      CType(sender, IStiBorder).Border.Side = StiBorderSides.None
      CType(sender, StiComponent).Enabled = False
    End If

  End Sub

  Public Sub Text20__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    ' Hiding a zero INBA is left to Text20_Conditions; this handler always formats the value.
    e.Value = Text20.TextFormat.Format(CheckExcelValue(sender, wtbl.INBA))
  End Sub

  ''' <summary>
  ''' PLNU copy of the zero-hiding rule.
  ''' </summary>
  Private Sub Text21_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
    If wtbl.PLNU = 0 Then
      CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
      CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
      StiConditionHelper.ApplyFont(sender, New Font("Arial", 8), StiConditionPermissions.All)
      CType(sender, IStiBorder).Border.Side = StiBorderSides.None
      CType(sender, StiComponent).Enabled = False
    End If
  End Sub

  Public Sub Text21__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    ' Formats PLNU with Text21's own TextFormat; zeros are hidden by Text21_Conditions.
    e.Value = Text21.TextFormat.Format(CheckExcelValue(sender, wtbl.PLNU))
  End Sub

  ''' <summary>
  ''' PLBA copy of the zero-hiding rule.
  ''' </summary>
  Private Sub Text26_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
    If wtbl.PLBA = 0 Then
      CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
      CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
      StiConditionHelper.ApplyFont(sender, New Font("Arial", 8), StiConditionPermissions.All)
      CType(sender, IStiBorder).Border.Side = StiBorderSides.None
      CType(sender, StiComponent).Enabled = False
    End If

  End Sub

  Public Sub Text26__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    ' Formats PLBA with Text26's own TextFormat; zeros are hidden by Text26_Conditions.
    e.Value = Text26.TextFormat.Format(CheckExcelValue(sender, wtbl.PLBA))
  End Sub

  Public Sub Text8__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = "TOTAL:"
  End Sub

  Public Sub Text23__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    ' Text23 is the INBA total. The expression string is only a placeholder kept on the printed
    ' component; the number actually shown comes from Text23_Sum through Text23_GetValue_End.
    e.Value = "#%#{Sum(Data1,wtbl.INBA)}"
    e.StoreToPrinted = True
  End Sub

  Public Function Text23_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
    Dim formattedValue As String
    ' The accumulated value is converted to Decimal with ChangeType and CDec, then formatted with
    ' Text23's TextFormat; rows with INBA 100.50, 0 and 25 give 125.50, shown in that format.
    formattedValue = Text23.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text23_Sum.GetValue(), GetType(Decimal), True))))
    Return formattedValue
  End Function

  Public Sub Text33__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    ' Text numbering does not follow the column order: Text23 is INBA, Text33 INNU, Text34 PLNU
    ' and Text35 PLBA, and each pairing must match the CalcItem call in Data1__Rendering.
    e.Value = "#%#{Sum(Data1,wtbl.INNU)}"
    e.StoreToPrinted = True
  End Sub

  Public Function Text33_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
    Dim formattedValue As String
    ' Same conversion and formatting as Text23_GetValue_End, reading Text33_Sum.
    formattedValue = Text33.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text33_Sum.GetValue(), GetType(Decimal), True))))
    Return formattedValue
  End Function

  Public Sub Text34__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    ' Placeholder for the PLNU total; the shown value comes from Text34_Sum.
    e.Value = "#%#{Sum(Data1,wtbl.PLNU)}"
    e.StoreToPrinted = True
  End Sub

  Public Function Text34_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
    Dim formattedValue As String
    formattedValue = Text34.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text34_Sum.GetValue(), GetType(Decimal), True))))
    Return formattedValue
  End Function

  Public Sub Text35__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    ' Placeholder for the PLBA total; the shown value comes from Text35_Sum.
    e.Value = "#%#{Sum(Data1,wtbl.PLBA)}"
    e.StoreToPrinted = True
  End Sub

  Public Function Text35_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
    Dim formattedValue As String
    ' Same conversion and formatting as the other total functions, reading Text35_Sum.
    formattedValue = Text35.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text35_Sum.GetValue(), GetType(Decimal), True))))
    Return formattedValue
  End Function

  ''' <summary>
  ''' Runs before the first row of Data1. Resetting the accumulators here makes the totals start
  ''' from zero each time Data1 renders, and clearing TextValue drops any text left over from an
  ''' earlier pass.
  ''' </summary>
  Public Sub Data1__BeginRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Text23_Sum.Init()
    CType(Text23, StiSimpleText).TextValue = ""
    Text33_Sum.Init()
    CType(Text33, StiSimpleText).TextValue = ""
    Text34_Sum.Init()
    CType(Text34, StiSimpleText).TextValue = ""
    Text35_Sum.Init()
    CType(Text35, StiSimpleText).TextValue = ""

  End Sub

  Public Sub Data1__EndRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
    ' Runs after the last row. Each total text is rebound to its _GetValue_End function, which
    ' reads the finished sum; binding it any earlier would show a partial total.
    CType(Text23, StiSimpleText).SetText(New StiGetValue(AddressOf Text23_GetValue_End))
    CType(Text33, StiSimpleText).SetText(New StiGetValue(AddressOf Text33_GetValue_End))
    CType(Text34, StiSimpleText).SetText(New StiGetValue(AddressOf Text34_GetValue_End))
    CType(Text35, StiSimpleText).SetText(New StiGetValue(AddressOf Text35_GetValue_End))
  End Sub

  Public Sub Data1__Rendering(ByVal sender As System.Object, ByVal e As System.EventArgs)
    ' Runs for each row of Data1 and adds that row's amounts. Adding a new total needs an
    ' accumulator field, an Init in Data1__BeginRender, a CalcItem here, and an End function
    ' rebound in Data1__EndRender.
    Text23_Sum.CalcItem(wtbl.INBA)
    Text33_Sum.CalcItem(wtbl.INNU)
    Text34_Sum.CalcItem(wtbl.PLNU)
    Text35_Sum.CalcItem(wtbl.PLBA)
  End Sub

  Public Sub Lista_Cl_FrWordsToEnd__EndRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
    ' Rebinds the page counter to Text44_GetValue_End at the end of rendering, when TotalPageCount
    ' is known.
    CType(Text44, StiSimpleText).SetText(New StiGetValue(AddressOf Text44_GetValue_End))
  End Sub

End Class
