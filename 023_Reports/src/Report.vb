' Builds a meal-voucher report for one month on Stimulsoft, listing employees from wtbl (name,
' CNP, voucher count and days worked) under a header and above a signature block. The header and
' signature text boxes get their text through GetValue handlers, which read public fields the
' caller sets. While Data1 renders, each row is added into two decimal sum services, which are
' reset when the band starts. The column totals and the page-count footer are printed as "#%#"
' placeholders, then filled by delegates at end of render, because their values are known only
' after every row or page exists.
Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Text15 shows var_lunaRO and Text16 shows var_an in the title line, and Text47 and Text48
    ''' show var_densoc and var_cf in the employer block. The handlers read these fields while the
    ''' report renders, so the caller must assign them first.
    ''' </summary>
    Public var_lunaRO As String
    Public var_an As String
    Public var_densoc As String
    Public var_cf As String
    Public var_perioada As String
    Public var_titlu As String
    Public w_dataOra As String
    ''' <summary>
    ''' Text154 prints wSemnat1 and Text155 prints wSemnat2 in the summary band, under the two fixed
    ''' signature captions.
    ''' </summary>
    Public wSemnat1 As String
    Public wSemnat2 As String
    Public wSemnat3 As String
    Public wCAEN As String
    ''' <summary>
    ''' Text61 prints this as the employer address.
    ''' </summary>
    Public w_Adresa As String
    ''' <summary>
    ''' A single report-wide value, not a data column, so Text20 prints the same number on every
    ''' Data1 row.
    ''' </summary>
    Public wVarZluna As Integer

#Region " StiReport Designer generated components "
    Public Page1 As Stimulsoft.Report.Components.StiPage
    Public ReportTitle1 As Stimulsoft.Report.Components.StiReportTitleBand
    Public Text21 As Stimulsoft.Report.Components.StiText
    Public Text5 As Stimulsoft.Report.Components.StiText
    Public Text26 As Stimulsoft.Report.Components.StiText
    Public Text47 As Stimulsoft.Report.Components.StiText
    Public Text48 As Stimulsoft.Report.Components.StiText
    Public Text61 As Stimulsoft.Report.Components.StiText
    Public Text2 As Stimulsoft.Report.Components.StiText
    Public Text82 As Stimulsoft.Report.Components.StiText
    Public Text81 As Stimulsoft.Report.Components.StiText
    Public Text15 As Stimulsoft.Report.Components.StiText
    Public Text16 As Stimulsoft.Report.Components.StiText
    Public PageFooter1 As Stimulsoft.Report.Components.StiPageFooterBand
    Public Text50 As Stimulsoft.Report.Components.StiText
    Public Text51 As Stimulsoft.Report.Components.StiText
    Public PageHeader1 As Stimulsoft.Report.Components.StiPageHeaderBand
    Public Text4 As Stimulsoft.Report.Components.StiText
    Public Text23 As Stimulsoft.Report.Components.StiText
    Public Text8 As Stimulsoft.Report.Components.StiText
    Public Text28 As Stimulsoft.Report.Components.StiText
    Public Text9 As Stimulsoft.Report.Components.StiText
    Public Text24 As Stimulsoft.Report.Components.StiText
    Public Text6 As Stimulsoft.Report.Components.StiText
    Public Text7 As Stimulsoft.Report.Components.StiText
    Public HorizontalLine1 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive1 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive1 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive1 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive2 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive2 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive3 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive3 As Stimulsoft.Report.Components.StiEndPointPrimitive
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
    Public StartPointPrimitive4 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive4 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public Data1 As Stimulsoft.Report.Components.StiDataBand
    Public Text11 As Stimulsoft.Report.Components.StiText
    Public Text12 As Stimulsoft.Report.Components.StiText
    Public Text14 As Stimulsoft.Report.Components.StiText
    Public Text13 As Stimulsoft.Report.Components.StiText
    Public Text17 As Stimulsoft.Report.Components.StiText
    Public Text20 As Stimulsoft.Report.Components.StiText
    Public StartPointPrimitive19 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive20 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive21 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive23 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive24 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive25 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive26 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive27 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive28 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive19 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive20 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive21 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive23 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive24 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive25 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive26 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive28 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLinePrimitive5 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public EndPointPrimitive27 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public ReportSummary1 As Stimulsoft.Report.Components.StiReportSummaryBand
    Public Text1 As Stimulsoft.Report.Components.StiText
    Public Text154 As Stimulsoft.Report.Components.StiText
    Public Text155 As Stimulsoft.Report.Components.StiText
    Public Text3 As Stimulsoft.Report.Components.StiText
    Public Text10 As Stimulsoft.Report.Components.StiText
    Public Text18 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Adds up NRBONURI over the Data1 rows. Data1__BeginRender calls Init, Data1__Rendering calls
    ''' CalcItem once per row, and Text18_GetValue_End reads the total through GetValue.
    ''' </summary>
    Public Text18_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text19 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Keeps the same cycle as Text18_Sum, but for ZILE_LUCRATE.
    ''' </summary>
    Public Text19_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public VerticalLinePrimitive7 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive8 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive9 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive11 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive12 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive13 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive14 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive15 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive16 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive3 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive4 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive5 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive6 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive17 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive18 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive19 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public Page1_Watermark As Stimulsoft.Report.Components.StiWatermark
    Public Report_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings
    ''' <summary>
    ''' Holds the row Data1 is currently rendering. NUME, CNP, NRBONURI and ZILE_LUCRATE therefore
    ''' mean something only inside Data1's row handlers, not in the header or summary.
    ''' </summary>
    Public wtbl As wtblDataSource

#End Region

	''' <summary>
	''' The handlers below use component fields such as Text13, Text18 and Text18_Sum, so they
	''' depend on this call having set them up first.
	''' </summary>
	Public Sub New()
		InitializeComponent()
	End Sub

	''' <summary>
	''' Each handler like this one is called when the engine needs the content of its text box, and
	''' it returns either a fixed caption or a field passed through ToString(sender, value, True).
	''' </summary>
	Public Sub Text21__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "SITUATIA ANALITICA"
	End Sub

	Public Sub Text5__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "Denumirea angajatorului:"
	End Sub

	Public Sub Text26__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "Adresa:"
	End Sub

	Public Sub Text47__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = ToString(sender, var_densoc, True)
	End Sub

	Public Sub Text48__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = ToString(sender, var_cf, True)
	End Sub

	Public Sub Text61__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = ToString(sender, w_Adresa, True)
	End Sub

	Public Sub Text2__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "a tichetelor de masa distribuite salariatilor de catre angajatori in luna"
	End Sub

	Public Sub Text82__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "Codul fiscal:"
	End Sub

	Public Sub Text81__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "anul"
	End Sub

	Public Sub Text15__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = ToString(sender, var_lunaRO, True)
	End Sub

	Public Sub Text16__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = ToString(sender, var_an, True)
	End Sub

	Public Sub Text50__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		' "#%#" marks the text as not yet resolved, and StoreToPrinted keeps that text on the
		' printed copy so Text50_GetValue_End can fill it later. This is needed because
		' TotalPageCount is not known until the last page has been laid out.
		e.Value = "#%#pagina {PageNumber} din {TotalPageCount}"
		e.StoreToPrinted = True
	End Sub

	Public Function Text50_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
		' Runs after the whole report is rendered, so on the third of five pages it yields "pagina
		' 3 din 5".
		Dim s As String = "pagina " & ToString(sender, PageNumber, True) & " din " & ToString(sender, TotalPageCount, True)
		Return s$
	End Function

	Public Sub Text51__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		' A fixed credit line in the page footer.
		e.Value = "(c) Northwind Labs     www.northwind.example"
	End Sub

	Public Sub Text4__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "NR.CRT."
	End Sub

	Public Sub Text23__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		' Chr(13) & Chr(10) is a CR LF line break, so this caption wraps onto two lines inside its
		' header cell.
		e.Value = "Numele si prenumele salariatului " & Chr(13) & Chr(10) & "beneficiar al tichetelor de masa"
	End Sub

	Public Sub Text8__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		' The trailing CR LF leaves an empty last line in the cell, and the same happens in Text6
		' and Text7.
		e.Value = "Seria tichetelor" & Chr(13) & Chr(10) & "de masa" & Chr(13) & Chr(10)
	End Sub

	Public Sub Text28__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "Semnatura " & Chr(13) & Chr(10) & "salariatului"
	End Sub

	Public Sub Text9__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "Numarul de zile " & Chr(13) & Chr(10) & "lucrate "
	End Sub

	Public Sub Text24__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "CNP"
	End Sub

	Public Sub Text6__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "Numarul " & Chr(13) & Chr(10) & "de zile " & Chr(13) & Chr(10) & "lucratoare" & Chr(13) & Chr(10)
	End Sub

	Public Sub Text7__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "Numarul " & Chr(13) & Chr(10) & "tichetelor " & Chr(13) & Chr(10) & "de masa " & Chr(13) & Chr(10)
	End Sub

	Public Sub Text11__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		' Line is the running row number of the band, so the third employee shows "3.".
		e.Value = ToString(sender, Line, True) & "."
	End Sub

	Public Sub Text12__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		' Read for the current Data1 row, like the CNP in Text14.
		e.Value = ToString(sender, wtbl.NUME, True)
	End Sub

	Public Sub Text14__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = ToString(sender, wtbl.CNP, True)
	End Sub

	Public Sub Text13__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		' The raw NRBONURI passes through CheckExcelValue and is then formatted with Text13's own
		' TextFormat, so changing that component's format changes how the cell is printed.
		e.Value = Text13.TextFormat.Format(CheckExcelValue(sender, wtbl.NRBONURI))
	End Sub

	Public Sub Text17__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		' Formats ZILE_LUCRATE in the same way as Text13; this same column feeds the Text19 total.
		e.Value = Text17.TextFormat.Format(CheckExcelValue(sender, wtbl.ZILE_LUCRATE))
	End Sub

	Public Sub Text20__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		' wVarZluna does not change between rows, so this cell repeats one number for the whole
		' list.
		e.Value = Text20.TextFormat.Format(CheckExcelValue(sender, wVarZluna))
	End Sub

	Public Sub Text1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "TOTAL:"
	End Sub

	Public Sub Text154__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = ToString(sender, wSemnat1, True)
	End Sub

	Public Sub Text155__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = ToString(sender, wSemnat2, True)
	End Sub

	Public Sub Text3__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "Conducatorul Unitatii,"
	End Sub

	Public Sub Text10__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "Conducatorul compartimentului" & Chr(13) & Chr(10) & "financiar-contabilitate,"
	End Sub

	Public Sub Text18__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		' Only a placeholder is printed here. Data1__EndRender later points the printed copy at
		' Text18_GetValue_End, which supplies the real total from Text18_Sum.
		e.Value = "#%#{Sum(Data1,wtbl.NRBONURI)}"
		e.StoreToPrinted = True
	End Sub

	Public Function Text18_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
		' GetValue returns the sum as an Object, which ChangeType and CDec turn into a Decimal
		' before it is formatted. For example, rows with NRBONURI 20, 18 and 22 give three
		' CalcItem calls and a total of 60, printed with Text18's format.
		Dim s As String = Text18.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text18_Sum.GetValue(), GetType(Decimal), True))))
		Return s$
	End Function

	Public Sub Text19__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "#%#{Sum(Data1,wtbl.ZILE_LUCRATE)}"
		e.StoreToPrinted = True
	End Sub

	Public Function Text19_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
		' Does the same conversion as Text18_GetValue_End but on Text19_Sum. For example,
		' ZILE_LUCRATE values 21, 19 and 21 total 61.
		Dim s As String = Text19.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text19_Sum.GetValue(), GetType(Decimal), True))))
		Return s$
	End Function

	Public Sub Data1__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
		' Resetting both sums before the first row keeps totals from an earlier pass of Data1 out
		' of this one. Clearing TextValue drops any text left from that earlier pass.
		Text18_Sum.Init()
		Text18.TextValue = ""

		Text19_Sum.Init()
		Text19.TextValue = ""

	End Sub

	Public Sub Data1__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
		' Runs once the last row is done, when both sums are final. It swaps each total's
		' placeholder for its delegate, so the summary shows the completed totals.
		Text18.SetText(AddressOf Text18_GetValue_End)
		Text19.SetText(AddressOf Text19_GetValue_End)

	End Sub

	Public Sub Data1__Rendering(ByVal sender As Object, ByVal e As System.EventArgs)
		' Runs once per row while that row is current in wtbl. Skipping a row here would leave it
		' out of both totals even though it still prints in the list.
		Text18_Sum.CalcItem(wtbl.NRBONURI)
		Text19_Sum.CalcItem(wtbl.ZILE_LUCRATE)

	End Sub

	Public Sub ReportWordsToEnd__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
		' Runs at the end of the whole report, when TotalPageCount is known. Every page footer's
		' Text50 then resolves through Text50_GetValue_End to its own page number.
		Text50.SetText(AddressOf Text50_GetValue_End)

	End Sub


End Class
