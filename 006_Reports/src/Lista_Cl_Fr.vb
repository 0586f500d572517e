#Region "Imports"
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Components.TextFormats
#End Region

''' <summary>
''' One-page report listing miscellaneous operations from the wtbl table with a running grand total.
''' Header values come from the public string fields and must be set before rendering.
''' </summary>
Public Class Lista_Cl_Fr
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' These field names match the dictionary variables registered in InitializeComponent;
    ''' expressions read the fields directly, so a renamed field must also be renamed there.
    ''' </summary>
    Public var_densoc As String
    ''' <summary>
    ''' Printed by Text47 after the fixed "Cod fiscal : " prefix, in the same report title band as
    ''' var_densoc.
    ''' </summary>
    Public var_cf As String
    Public varData As String
    Public var_luna As String
    Public var_an As String
    Public var_lunaRO As String
    ''' <summary>
    ''' Printed by Text6 in the title band in regular 11.25 point type, under the bold title line
    ''' from Text7.
    ''' </summary>
    Public var_per As String
    ''' <summary>
    ''' Printed by Text9, which spans almost the whole title width (7.75 inches) and is centered, so
    ''' longer text stays on one centered line.
    ''' </summary>
    Public varPentru As String

'----------Declaration of Pages----------
	Public Page1 As Stimulsoft.Report.Components.StiPage
	''' <summary>
	''' Page1.TitleBeforeHeader is set to true in InitializeComponent, so this band prints above
	''' PageHeaderBand1 and not below it.
	''' </summary>
	Public ReportTitle1 As Stimulsoft.Report.Components.StiReportTitleBand
	Public Text7 As Stimulsoft.Report.Components.StiText
	Public Text46 As Stimulsoft.Report.Components.StiText
	Public Text47 As Stimulsoft.Report.Components.StiText
	Public Text6 As Stimulsoft.Report.Components.StiText
	Public Text9 As Stimulsoft.Report.Components.StiText
	''' <summary>
	''' Holds Text44 for page numbering and Text45 for the fixed credit line; both sit at a small
	''' negative top offset inside the band.
	''' </summary>
	Public PageFooter1 As Stimulsoft.Report.Components.StiPageFooterBand
	Public Text44 As Stimulsoft.Report.Components.StiText
	Public Text45 As Stimulsoft.Report.Components.StiText
	''' <summary>
	''' Column captions for the table. The vertical rules between captions are not children of this
	''' band; the start and end point primitives listed after the captions anchor them.
	''' </summary>
	Public PageHeaderBand1 As Stimulsoft.Report.Components.StiPageHeaderBand
	Public Text3 As Stimulsoft.Report.Components.StiText
	Public Text5 As Stimulsoft.Report.Components.StiText
	Public Text2 As Stimulsoft.Report.Components.StiText
	Public Text4 As Stimulsoft.Report.Components.StiText
	Public Text17 As Stimulsoft.Report.Components.StiText
	Public Text30 As Stimulsoft.Report.Components.StiText
	Public HorizontalLine2 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
	''' <summary>
	''' Each start and end point pair carries the same ReferenceToGuid as one vertical line's Guid.
	''' For example, the pair numbered 1 matches VerticalLine1, which fixes that line between 0.08
	''' and 0.47 inches inside the header band. A changed Guid on either side leaves that line
	''' without its anchor.
	''' </summary>
	Public StartPointPrimitive1 As Stimulsoft.Report.Components.StiStartPointPrimitive
	Public EndPointPrimitive1 As Stimulsoft.Report.Components.StiEndPointPrimitive
	Public StartPointPrimitive2 As Stimulsoft.Report.Components.StiStartPointPrimitive
	Public EndPointPrimitive2 As Stimulsoft.Report.Components.StiEndPointPrimitive
	Public StartPointPrimitive3 As Stimulsoft.Report.Components.StiStartPointPrimitive
	Public EndPointPrimitive3 As Stimulsoft.Report.Components.StiEndPointPrimitive
	Public StartPointPrimitive4 As Stimulsoft.Report.Components.StiStartPointPrimitive
	Public EndPointPrimitive4 As Stimulsoft.Report.Components.StiEndPointPrimitive
	Public StartPointPrimitive7 As Stimulsoft.Report.Components.StiStartPointPrimitive
	Public EndPointPrimitive7 As Stimulsoft.Report.Components.StiEndPointPrimitive
	Public StartPointPrimitive8 As Stimulsoft.Report.Components.StiStartPointPrimitive
	Public EndPointPrimitive8 As Stimulsoft.Report.Components.StiEndPointPrimitive
	Public HorizontalLine1 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
	Public StartPointPrimitive5 As Stimulsoft.Report.Components.StiStartPointPrimitive
	Public EndPointPrimitive5 As Stimulsoft.Report.Components.StiEndPointPrimitive
	''' <summary>
	''' Prints once per row of the wtbl source. Its Sort array is empty, so rows appear in the order
	''' the caller supplied them.
	''' </summary>
	Public Data1 As Stimulsoft.Report.Components.StiDataBand
	Public Text1 As Stimulsoft.Report.Components.StiText
	Public Text16 As Stimulsoft.Report.Components.StiText
	Public Text25 As Stimulsoft.Report.Components.StiText
	Public Text18 As Stimulsoft.Report.Components.StiText
	Public Text28 As Stimulsoft.Report.Components.StiText
	Public Text26 As Stimulsoft.Report.Components.StiText
	''' <summary>
	''' Bottom rule of each data row. The point primitives that follow tie VerticalLine12,
	''' VerticalLine14, VerticalLinePrimitive2 and VerticalLinePrimitive3 to every row, so those
	''' column rules repeat with each printed row.
	''' </summary>
	Public HorizontalLinePrimitive3 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
	Public EndPointPrimitive10 As Stimulsoft.Report.Components.StiEndPointPrimitive
	Public EndPointPrimitive11 As Stimulsoft.Report.Components.StiEndPointPrimitive
	Public EndPointPrimitive13 As Stimulsoft.Report.Components.StiEndPointPrimitive
	Public EndPointPrimitive14 As Stimulsoft.Report.Components.StiEndPointPrimitive
	Public StartPointPrimitive13 As Stimulsoft.Report.Components.StiStartPointPrimitive
	Public StartPointPrimitive14 As Stimulsoft.Report.Components.StiStartPointPrimitive
	Public StartPointPrimitive10 As Stimulsoft.Report.Components.StiStartPointPrimitive
	Public StartPointPrimitive11 As Stimulsoft.Report.Components.StiStartPointPrimitive
	''' <summary>
	''' Prints once after the last data row and holds the "TOTAL:" label and the Text23 total.
	''' </summary>
	Public ReportSummary1 As Stimulsoft.Report.Components.StiReportSummaryBand
	Public Text8 As Stimulsoft.Report.Components.StiText
	Public Text23 As Stimulsoft.Report.Components.StiText
	''' <summary>
	''' Running sum for Text23. It is also listed in AggregateFunctions, and Data1__BeginRender,
	''' Data1__Rendering and Text23_GetValue_End each use it.
	''' </summary>
	Public Text23_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
	''' <summary>
	''' These vertical lines belong to Page1, not to a band. Their position comes from the point
	''' primitives whose ReferenceToGuid equals their Guid.
	''' </summary>
	Public VerticalLine1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
	Public VerticalLine2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
	Public VerticalLine3 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
	Public VerticalLine4 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
	Public VerticalLine13 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
	Public VerticalLinePrimitive1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
	Public VerticalLine12 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
	Public VerticalLine14 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
	Public VerticalLinePrimitive2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
	Public VerticalLinePrimitive3 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
	Public VerticalLinePrimitive5 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    ''' <summary>
    ''' ShowBehind is set, so anything this watermark draws sits under the bands; only its font and
    ''' a light text brush are configured.
    ''' </summary>
    Public Page1_Watermark As Stimulsoft.Report.Components.StiWatermark

    ''' <summary>
    ''' InitializeComponent also assigns this object to the report's PrinterSettings property.
    ''' </summary>
    Public Lista_Cl_Fr_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings
    ''' <summary>
    ''' The caller supplies rows for this source; its name "wtbl" is what Data1.DataSourceName and
    ''' the null checks refer to.
    ''' </summary>
    Public wtbl As wtblDataSource

    ''' <summary>
    ''' InitializeComponent builds the whole layout and sets every header field to an empty string.
    ''' Header texts stay blank unless the caller assigns the fields before rendering.
    ''' </summary>
    Public Sub New()
        Me.InitializeComponent()
    End Sub

#Region "StiReport Designer generated code - do not modify"
	#Region "Component Designer generated code - do not modify"
		Public Sub Text7__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs) 
			e.Value = "FISA PENTRU OPERATIUNI DIVERSE"
		End Sub
		
		Public Sub Text46__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs) 
			' The report's ToString helper turns each field into text. A field the caller never
			' set prints as the empty string given in InitializeComponent.
			e.Value = ToString(sender, var_densoc, true)
		End Sub
		
		Public Sub Text47__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs) 
			e.Value = "Cod fiscal : " + ToString(sender, var_cf, true)
		End Sub
		
		Public Sub Text6__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs) 
			e.Value = ToString(sender, var_per, true)
		End Sub
		
		Public Sub Text9__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs) 
			e.Value = ToString(sender, varPentru, true)
		End Sub
		
		''' <summary>
		''' Placeholder kept in each printed footer until the report's EndRender replaces it with
		''' "pagina 2 din 5" style text.
		''' </summary>
		Public Sub Text44__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs) 
			e.Value = "#%#pagina {PageNumber} din {TotalPageCount}"
			e.StoreToPrinted = True
		End Sub
		
		Function Text44_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
			' Runs through Text44.SetText once rendering has finished, so TotalPageCount is final
			' and each stored footer gets the PageNumber of its own page.
			Dim _value As String = "pagina " + ToString(sender, PageNumber, True) + " din " + ToString(sender, TotalPageCount, True)
			Return _value
		End Function
		
		Public Sub Text45__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs) 
			' The fixed text ends with a carriage return and a line feed. The box is only 0.15
			' inches high, so any second line may not show.
			e.Value = "(c) Sample Company S.R.L.   www.samplecompany.example" & ChrW(13) & ChrW(10)
		End Sub
		
		Public Sub Text3__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs) 
			e.Value = "Nr.Crt."
		End Sub
		
		Public Sub Text5__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs) 
			e.Value = "Data"
		End Sub
		
		Public Sub Text2__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs) 
			e.Value = "Nr.document"
		End Sub
		
		Public Sub Text4__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs) 
			e.Value = "(Explicatii)"
		End Sub
		
		Public Sub Text17__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs) 
			e.Value = "Suma"
		End Sub
		
		Public Sub Text30__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs) 
			e.Value = "Observatii"
		End Sub
		
		''' <summary>
		''' Line is the row counter of Data1, so the third operation prints "3.".
		''' </summary>
		Public Sub Text1__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs) 
			e.Value = ToString(sender, Line, true) + "."
		End Sub
		
		''' <summary>
		''' A null date prints a blank instead of going through the date format.
		''' </summary>
		Public Sub Text16__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs) 
			' The field is named as the string "wtbl.DATA", so a rename of the source or column
			' must be made here as well as in the typed property.
			If Stimulsoft.Report.StiNullValuesHelper.IsNull(me, "wtbl.DATA") Then
				e.Value = " "
				Return 
			End If
			
			' Text16's format prints day and month with two digits and a four-digit year,
			' separated by slashes. The null check above keeps empty dates from reaching this
			' call.
			e.Value = Text16.TextFormat.Format(CheckExcelValue(sender, wtbl.DATA))
		End Sub
		
		''' <summary>
		''' A null document number prints a blank rather than an empty conversion result.
		''' </summary>
		Public Sub Text25__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs) 
			If Stimulsoft.Report.StiNullValuesHelper.IsNull(me, "wtbl.NR_ACT") Then
				e.Value = " "
				Return 
			End If
			
			' NR_ACT is declared as String, so it prints as stored with no number format. Leading
			' zeros, for example, are kept.
			e.Value = ToString(sender, wtbl.NR_ACT, true)
		End Sub
		
		Public Sub Text18__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs) 
			' No null guard here, unlike the date and document number cells. The value goes
			' straight through ToString.
			e.Value = ToString(sender, wtbl.DENCF, true)
		End Sub
		
		Public Sub Text28__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs) 
			' Text28 uses the smallest font in the report (6.75 points). It is the only text whose
			' TextOptions has the third flag set to True, which gives long explanations different
			' line handling from the other cells.
			e.Value = ToString(sender, wtbl.EXPLICATII, true)
		End Sub
		
		''' <summary>
		''' Same number format as the total: "." for decimals, two digits, "," grouping by three,
		''' e.g. 1234567.5 gives "1,234,567.50".
		''' </summary>
		Public Sub Text26__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs) 
			' Uses the same number format as Text23, so each row's amount and the grand total line
			' up in the same style.
			e.Value = Text26.TextFormat.Format(CheckExcelValue(sender, wtbl.SUMA))
		End Sub
		
		Public Sub Text8__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs) 
			e.Value = "TOTAL:"
		End Sub
		
		Public Sub Text23__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs) 
			' The "#%#" text is a placeholder kept in the rendered page (StoreToPrinted) and
			' replaced later by Text23_GetValue_End.
			e.Value = "#%#{Sum(Data1,wtbl.SUMA)}"
			e.StoreToPrinted = True
		End Sub
		
		Function Text23_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
			' The summed value comes back as an object and is forced to Decimal before formatting,
			' e.g. rows 100.5 and 20 give "120.50".
			Dim _value As String = Text23.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text23_Sum.GetValue, GetType(Decimal), True))))
			Return _value
		End Function
		
	#End Region

	#Region "DataBand OnBeforePrint Events"
		''' <summary>
		''' Order matters for the grand total: Init clears the running sum before any row is added,
		''' so a second render of the same report does not carry over the previous total. The
		''' cleared TextValue keeps the old figure from showing before the band finishes.
		''' </summary>
		Public Sub Data1__BeginRender(sender As Object, e As System.EventArgs) 
			' Init must run before the first Rendering event, or CalcItem adds to the previous
			' render's total.
			Text23_Sum.Init
		Text23.TextValue = ""
		End Sub
		
		''' <summary>
		''' The total is known only after the last row, so the placeholder text stored at print time
		''' is swapped for the formatted sum here.
		''' </summary>
		Public Sub Data1__EndRender(sender As Object, e As System.EventArgs) 
		Text23.SetText(AddressOf Text23_GetValue_End)
		End Sub
		
		''' <summary>
		''' Called once per data row; each SUMA is added here, so the total counts exactly the rows
		''' Data1 prints.
		''' </summary>
		Public Sub Data1__Rendering(sender As Object, e As System.EventArgs) 
		' For three rows with SUMA 10, 2.25 and -1, CalcItem runs three times and the total reads
		' 11.25. Negative amounts reduce the total.
		Text23_Sum.CalcItem(wtbl.SUMA)
		End Sub
		
	#End Region

	#Region "Report OnAfterPrint Events"
		''' <summary>
		''' TotalPageCount is known only when the whole report has rendered, so page numbering is
		''' filled in at report end rather than per page.
		''' </summary>
		Public Sub Lista_Cl_FrWordsToEnd__EndRender(sender As Object, e As System.EventArgs) 
		' InitializeComponent attaches this handler to the report's own EndRender, not to a band's
		' EndRender. The Data1 handlers, by contrast, fire once per band render.
		Text44.SetText(AddressOf Text44_GetValue_End)
		End Sub
		
	#End Region

	Private Sub InitializeComponent() 
		Me.wtbl = New wtblDataSource()

		'
		'Lista_Cl_Fr
		'
		Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_densoc", "var_densoc", "", GetType(System.String), "", false, false, false))
		Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_cf", "var_cf", "", GetType(System.String), "", false, false, false))
		Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "varData", "varData", "", GetType(System.String), "", false, false, false))
		Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_luna", "var_luna", "", GetType(System.String), "", false, false, false))
		Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_an", "var_an", "", GetType(System.String), "", false, false, false))
		Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_lunaRO", "var_lunaRO", "", GetType(System.String), "", false, false, false))
		Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_per", "var_per", "", GetType(System.String), "", false, false, false))
		Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "varPentru", "varPentru", "", GetType(System.String), "", false, false, false))
		Me.NeedsCompiling = false
		Me.Text23_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()
		Me.var_densoc = ""
		Me.var_cf = ""
		Me.varData = ""
		Me.var_luna = ""
		Me.var_an = ""
		Me.var_lunaRO = ""
		Me.var_per = ""
		Me.varPentru = ""
		Me.EngineVersion = Stimulsoft.Report.Engine.StiEngineVersion.EngineV2
		Me.PreviewSettings = 30281823
		Me.ReferencedAssemblies = New String() {"System.Dll", "System.Drawing.Dll", "System.Windows.Forms.Dll", "System.Data.Dll", "System.Xml.Dll", "Stimulsoft.Controls.Dll", "Stimulsoft.Base.Dll", "Stimulsoft.Report.Dll"}
		Me.ReportAlias = "Lista Cl/Fr"
		Me.ReportChanged = New System.DateTime(2019, 5, 31, 8, 29, 4, 858)
		Me.ReportCreated = New System.DateTime(2008, 12, 19, 13, 2, 38, 0)
		Me.ReportFile = "D:\b_teh\contab_app\reports\fisaOPdiv.mrt"
		Me.ReportGuid = "5e2928a147d24679a9289f408a8148e6"
		Me.ReportName = "Lista Cl/Fr"
		Me.ReportUnit = Stimulsoft.Report.StiReportUnitType.Inches
		Me.ReportVersion = "2011.1.904"
		Me.ScriptLanguage = Stimulsoft.Report.StiReportLanguageType.VB
		'
		'Page1
		'
		Me.Page1 = New Stimulsoft.Report.Components.StiPage()
		Me.Page1.Guid = "fe8ef520d51d44598185d65f0518b118"
		Me.Page1.Name = "Page1"
		Me.Page1.PageHeight = 11.69
		Me.Page1.PageWidth = 8.27
		Me.Page1.PaperSize = System.Drawing.Printing.PaperKind.A4
		Me.Page1.TitleBeforeHeader = true
		Me.Page1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 2, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Page1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		'
		'ReportTitle1
		'
		Me.ReportTitle1 = New Stimulsoft.Report.Components.StiReportTitleBand()
		Me.ReportTitle1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0.15, 7.79, 0.99)
		Me.ReportTitle1.Name = "ReportTitle1"
		Me.ReportTitle1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.ReportTitle1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		'
		'Text7
		'
		Me.Text7 = New Stimulsoft.Report.Components.StiText()
		Me.Text7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.63, 0.29, 2.76, 0.17)
		Me.Text7.Guid = "d8f53bf218f64af0901f3ed800b3a098"
		Me.Text7.Name = "Text7"
		AddHandler Me.Text7.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text7__GetValue)
		Me.Text7.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text7.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text7.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text7.Interaction = Nothing
		Me.Text7.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text7.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text7.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text46
		'
		Me.Text46 = New Stimulsoft.Report.Components.StiText()
		Me.Text46.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.03, 0.11, 2.34, 0.21)
		Me.Text46.Guid = "c3f5d09fc3a74c4d849166e7628985f0"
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
		'
		'Text47
		'
		Me.Text47 = New Stimulsoft.Report.Components.StiText()
		Me.Text47.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.03, 0.31, 2.34, 0.2)
		Me.Text47.Guid = "f76b8309c2d843bcaa45ae884b4ccf24"
		Me.Text47.Name = "Text47"
		AddHandler Me.Text47.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text47__GetValue)
		Me.Text47.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text47.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text47.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text47.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
		Me.Text47.Interaction = Nothing
		Me.Text47.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text47.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text47.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text6
		'
		Me.Text6 = New Stimulsoft.Report.Components.StiText()
		Me.Text6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.78, 0.7, 2.52, 0.21)
		Me.Text6.Guid = "71e6308802b747c8901781ac21c8f535"
		Me.Text6.Name = "Text6"
		AddHandler Me.Text6.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text6__GetValue)
		Me.Text6.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text6.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text6.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text6.Interaction = Nothing
		Me.Text6.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text6.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text6.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text9
		'
		Me.Text9 = New Stimulsoft.Report.Components.StiText()
		Me.Text9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.03, 0.48, 7.75, 0.18)
		Me.Text9.Guid = "5f41cd61fed143258113d273fc754a7d"
		Me.Text9.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
		Me.Text9.Name = "Text9"
		AddHandler Me.Text9.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text9__GetValue)
		Me.Text9.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text9.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text9.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text9.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.Text9.Interaction = Nothing
		Me.Text9.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text9.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text9.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.ReportTitle1.Guid = Nothing
		Me.ReportTitle1.Interaction = Nothing
		'
		'PageFooter1
		'
		Me.PageFooter1 = New Stimulsoft.Report.Components.StiPageFooterBand()
		Me.PageFooter1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 11.11, 7.79, 0.18)
		Me.PageFooter1.Name = "PageFooter1"
		Me.PageFooter1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.PageFooter1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		'
		'Text44
		'
		Me.Text44 = New Stimulsoft.Report.Components.StiText()
		Me.Text44.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.45, -0.02, 2.05, 0.2)
		Me.Text44.Name = "Text44"
		AddHandler Me.Text44.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text44__GetValue)
		Me.Text44.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text44.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text44.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text44.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Italic)
		Me.Text44.Guid = Nothing
		Me.Text44.Interaction = Nothing
		Me.Text44.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text44.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text44.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text45
		'
		Me.Text45 = New Stimulsoft.Report.Components.StiText()
		Me.Text45.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.5, -0.02, 2.05, 0.15)
		Me.Text45.Name = "Text45"
		AddHandler Me.Text45.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text45__GetValue)
		Me.Text45.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text45.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text45.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text45.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Italic)
		Me.Text45.Guid = Nothing
		Me.Text45.Interaction = Nothing
		Me.Text45.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text45.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text45.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.PageFooter1.Guid = Nothing
		Me.PageFooter1.Interaction = Nothing
		'
		'PageHeaderBand1
		'
		Me.PageHeaderBand1 = New Stimulsoft.Report.Components.StiPageHeaderBand()
		Me.PageHeaderBand1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 1.44, 7.79, 0.49)
		Me.PageHeaderBand1.Name = "PageHeaderBand1"
		Me.PageHeaderBand1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.PageHeaderBand1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		'
		'Text3
		'
		Me.Text3 = New Stimulsoft.Report.Components.StiText()
		Me.Text3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.16, 0.18, 0.37, 0.2)
		Me.Text3.Guid = "f672577bf41b4356b8904f5614c274ee"
		Me.Text3.Name = "Text3"
		AddHandler Me.Text3.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text3__GetValue)
		Me.Text3.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text3.Interaction = Nothing
		Me.Text3.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text3.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text3.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text5
		'
		Me.Text5 = New Stimulsoft.Report.Components.StiText()
		Me.Text5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.53, 0.18, 0.58, 0.2)
		Me.Text5.Guid = "6b6bea0ff28449bab3ed3899ca4fec21"
		Me.Text5.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
		Me.Text5.Name = "Text5"
		AddHandler Me.Text5.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text5__GetValue)
		Me.Text5.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text5.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text5.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text5.Interaction = Nothing
		Me.Text5.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text5.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text5.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text2
		'
		Me.Text2 = New Stimulsoft.Report.Components.StiText()
		Me.Text2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.16, 0.18, 0.72, 0.2)
		Me.Text2.Guid = "ec6c4ad78b804c458a27faff4e24a7b9"
		Me.Text2.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
		Me.Text2.Name = "Text2"
		AddHandler Me.Text2.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text2__GetValue)
		Me.Text2.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text2.Interaction = Nothing
		Me.Text2.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text2.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text2.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text4
		'
		Me.Text4 = New Stimulsoft.Report.Components.StiText()
		Me.Text4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.34, 0.07, 2.78, 0.39)
		Me.Text4.Guid = "fcb0beaa1efa40b98c6c9a10da98d469"
		Me.Text4.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
		Me.Text4.Name = "Text4"
		AddHandler Me.Text4.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text4__GetValue)
		Me.Text4.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text4.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
		Me.Text4.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text4.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text4.Interaction = Nothing
		Me.Text4.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text4.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text4.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text17
		'
		Me.Text17 = New Stimulsoft.Report.Components.StiText()
		Me.Text17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.52, 0.17, 0.8, 0.21)
		Me.Text17.Guid = "f2032f164817426bb2362ec1afc92f83"
		Me.Text17.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
		Me.Text17.Name = "Text17"
		AddHandler Me.Text17.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text17__GetValue)
		Me.Text17.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text17.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text17.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text17.Interaction = Nothing
		Me.Text17.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text17.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text17.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text30
		'
		Me.Text30 = New Stimulsoft.Report.Components.StiText()
		Me.Text30.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.47, 0.17, 0.8, 0.21)
		Me.Text30.Guid = "b9d1cf55fd774e60866d7982f7c4660d"
		Me.Text30.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
		Me.Text30.Name = "Text30"
		AddHandler Me.Text30.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text30__GetValue)
		Me.Text30.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text30.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text30.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text30.Interaction = Nothing
		Me.Text30.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text30.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text30.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'HorizontalLine2
		'
		Me.HorizontalLine2 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
		Me.HorizontalLine2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.13, 0.47, 7.3, 0.01)
		Me.HorizontalLine2.Color = System.Drawing.Color.Black
		Me.HorizontalLine2.Guid = "d79100b18e134de5bcfd3c6174ca5a91"
		Me.HorizontalLine2.Name = "HorizontalLine2"
		Me.HorizontalLine2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
		Me.HorizontalLine2.Interaction = Nothing
		Me.HorizontalLine2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
		'
		'StartPointPrimitive1
		'
		Me.StartPointPrimitive1 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
		Me.StartPointPrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.13, 0.08, 0, 0)
		Me.StartPointPrimitive1.Name = "StartPointPrimitive1"
		Me.StartPointPrimitive1.ReferenceToGuid = "1a6175704242434faf883e205f7e3953"
		Me.StartPointPrimitive1.Guid = Nothing
		Me.StartPointPrimitive1.Interaction = Nothing
		'
		'EndPointPrimitive1
		'
		Me.EndPointPrimitive1 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
		Me.EndPointPrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.13, 0.47, 0, 0)
		Me.EndPointPrimitive1.Name = "EndPointPrimitive1"
		Me.EndPointPrimitive1.ReferenceToGuid = "1a6175704242434faf883e205f7e3953"
		Me.EndPointPrimitive1.Guid = Nothing
		Me.EndPointPrimitive1.Interaction = Nothing
		'
		'StartPointPrimitive2
		'
		Me.StartPointPrimitive2 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
		Me.StartPointPrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.53, 0.08, 0, 0)
		Me.StartPointPrimitive2.Name = "StartPointPrimitive2"
		Me.StartPointPrimitive2.ReferenceToGuid = "5dcc1ca49ebc4edfb719bbd948a0f5cb"
		Me.StartPointPrimitive2.Guid = Nothing
		Me.StartPointPrimitive2.Interaction = Nothing
		'
		'EndPointPrimitive2
		'
		Me.EndPointPrimitive2 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
		Me.EndPointPrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.53, 0.47, 0, 0)
		Me.EndPointPrimitive2.Name = "EndPointPrimitive2"
		Me.EndPointPrimitive2.ReferenceToGuid = "5dcc1ca49ebc4edfb719bbd948a0f5cb"
		Me.EndPointPrimitive2.Guid = Nothing
		Me.EndPointPrimitive2.Interaction = Nothing
		'
		'StartPointPrimitive3
		'
		Me.StartPointPrimitive3 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
		Me.StartPointPrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.16, 0.08, 0, 0)
		Me.StartPointPrimitive3.Name = "StartPointPrimitive3"
		Me.StartPointPrimitive3.ReferenceToGuid = "cf6657e62b924a6d99ecab434b27824c"
		Me.StartPointPrimitive3.Guid = Nothing
		Me.StartPointPrimitive3.Interaction = Nothing
		'
		'EndPointPrimitive3
		'
		Me.EndPointPrimitive3 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
		Me.EndPointPrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.16, 0.47, 0, 0)
		Me.EndPointPrimitive3.Name = "EndPointPrimitive3"
		Me.EndPointPrimitive3.ReferenceToGuid = "cf6657e62b924a6d99ecab434b27824c"
		Me.EndPointPrimitive3.Guid = Nothing
		Me.EndPointPrimitive3.Interaction = Nothing
		'
		'StartPointPrimitive4
		'
		Me.StartPointPrimitive4 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
		Me.StartPointPrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.88, 0.07, 0, 0)
		Me.StartPointPrimitive4.Name = "StartPointPrimitive4"
		Me.StartPointPrimitive4.ReferenceToGuid = "a4bf9f1571454ed4a65ad846c5dd96a4"
		Me.StartPointPrimitive4.Guid = Nothing
		Me.StartPointPrimitive4.Interaction = Nothing
		'
		'EndPointPrimitive4
		'
		Me.EndPointPrimitive4 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
		Me.EndPointPrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.88, 0.46, 0, 0)
		Me.EndPointPrimitive4.Name = "EndPointPrimitive4"
		Me.EndPointPrimitive4.ReferenceToGuid = "a4bf9f1571454ed4a65ad846c5dd96a4"
		Me.EndPointPrimitive4.Guid = Nothing
		Me.EndPointPrimitive4.Interaction = Nothing
		'
		'StartPointPrimitive7
		'
		Me.StartPointPrimitive7 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
		Me.StartPointPrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.43, 0.08, 0, 0)
		Me.StartPointPrimitive7.Name = "StartPointPrimitive7"
		Me.StartPointPrimitive7.ReferenceToGuid = "e38ae8d0e0b7481ca79b0c0eeaac0cdb"
		Me.StartPointPrimitive7.Guid = Nothing
		Me.StartPointPrimitive7.Interaction = Nothing
		'
		'EndPointPrimitive7
		'
		Me.EndPointPrimitive7 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
		Me.EndPointPrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.43, 0.47, 0, 0)
		Me.EndPointPrimitive7.Name = "EndPointPrimitive7"
		Me.EndPointPrimitive7.ReferenceToGuid = "e38ae8d0e0b7481ca79b0c0eeaac0cdb"
		Me.EndPointPrimitive7.Guid = Nothing
		Me.EndPointPrimitive7.Interaction = Nothing
		'
		'StartPointPrimitive8
		'
		Me.StartPointPrimitive8 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
		Me.StartPointPrimitive8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.5, 0.07, 0, 0)
		Me.StartPointPrimitive8.Name = "StartPointPrimitive8"
		Me.StartPointPrimitive8.ReferenceToGuid = "9c11a34c22724c58abed00b669e25d1b"
		Me.StartPointPrimitive8.Guid = Nothing
		Me.StartPointPrimitive8.Interaction = Nothing
		'
		'EndPointPrimitive8
		'
		Me.EndPointPrimitive8 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
		Me.EndPointPrimitive8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.5, 0.46, 0, 0)
		Me.EndPointPrimitive8.Name = "EndPointPrimitive8"
		Me.EndPointPrimitive8.ReferenceToGuid = "9c11a34c22724c58abed00b669e25d1b"
		Me.EndPointPrimitive8.Guid = Nothing
		Me.EndPointPrimitive8.Interaction = Nothing
		'
		'HorizontalLine1
		'
		Me.HorizontalLine1 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
		Me.HorizontalLine1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.13, 0.07, 7.3, 0.01)
		Me.HorizontalLine1.Color = System.Drawing.Color.Black
		Me.HorizontalLine1.Guid = "2c4cc6209b6845efa1dd698473618894"
		Me.HorizontalLine1.Name = "HorizontalLine1"
		Me.HorizontalLine1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
		Me.HorizontalLine1.Interaction = Nothing
		Me.HorizontalLine1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
		'
		'StartPointPrimitive5
		'
		Me.StartPointPrimitive5 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
		Me.StartPointPrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.32, 0.08, 0, 0)
		Me.StartPointPrimitive5.Name = "StartPointPrimitive5"
		Me.StartPointPrimitive5.ReferenceToGuid = "d7c6f14c55204a719e004039d2eaa018"
		Me.StartPointPrimitive5.Guid = Nothing
		Me.StartPointPrimitive5.Interaction = Nothing
		'
		'EndPointPrimitive5
		'
		Me.EndPointPrimitive5 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
		Me.EndPointPrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.32, 0.47, 0, 0)
		Me.EndPointPrimitive5.Name = "EndPointPrimitive5"
		Me.EndPointPrimitive5.ReferenceToGuid = "d7c6f14c55204a719e004039d2eaa018"
		Me.EndPointPrimitive5.Guid = Nothing
		Me.EndPointPrimitive5.Interaction = Nothing
		Me.PageHeaderBand1.Guid = Nothing
		Me.PageHeaderBand1.Interaction = Nothing
		'
		'Data1
		'
		Me.Data1 = New Stimulsoft.Report.Components.StiDataBand()
		Me.Data1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 2.23, 7.79, 0.24)
		Me.Data1.DataSourceName = "wtbl"
		Me.Data1.Name = "Data1"
		Me.Data1.Sort = New String(-1) {}
		Me.Data1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Data1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Data1.BusinessObjectGuid = Nothing
		'
		'Text1
		'
		Me.Text1 = New Stimulsoft.Report.Components.StiText()
		Me.Text1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.14, 0.01, 0.35, 0.2)
		Me.Text1.Guid = "1a1875c019954e8286415f592af30e0c"
		Me.Text1.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
		Me.Text1.Name = "Text1"
		AddHandler Me.Text1.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text1__GetValue)
		Me.Text1.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text1.Font = New System.Drawing.Font("Arial", 8.0!)
		Me.Text1.Interaction = Nothing
		Me.Text1.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text1.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text1.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text16
		'
		Me.Text16 = New Stimulsoft.Report.Components.StiText()
		Me.Text16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.52, 0.01, 0.62, 0.2)
		Me.Text16.Guid = "b55b54d26a4d4945bb0749eced1b7514"
		Me.Text16.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
		Me.Text16.Name = "Text16"
		Me.Text16.NullValue = " "
		AddHandler Me.Text16.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text16__GetValue)
		Me.Text16.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
		Me.Text16.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text16.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text16.Font = New System.Drawing.Font("Arial", 9.0!)
		Me.Text16.Interaction = Nothing
		Me.Text16.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text16.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text16.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiDateFormatService("dd/MM/yyyy", " ")
		Me.Text16.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text25
		'
		Me.Text25 = New Stimulsoft.Report.Components.StiText()
		Me.Text25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.15, 0.01, 0.65, 0.2)
		Me.Text25.Guid = "8984bcee1f6a47729870beca5432ed9e"
		Me.Text25.Name = "Text25"
		Me.Text25.NullValue = " "
		AddHandler Me.Text25.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text25__GetValue)
		Me.Text25.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
		Me.Text25.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text25.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text25.Font = New System.Drawing.Font("Arial", 9.0!)
		Me.Text25.Interaction = Nothing
		Me.Text25.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text25.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text25.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text18
		'
		Me.Text18 = New Stimulsoft.Report.Components.StiText()
		Me.Text18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.8, 0.01, 1.61, 0.2)
		Me.Text18.Guid = "380406fe3236473eb8d6641a7250a4f9"
		Me.Text18.Name = "Text18"
		AddHandler Me.Text18.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text18__GetValue)
		Me.Text18.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text18.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text18.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.Text18.Interaction = Nothing
		Me.Text18.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text18.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text18.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text28
		'
		Me.Text28 = New Stimulsoft.Report.Components.StiText()
		Me.Text28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.41, 0.01, 2.07, 0.2)
		Me.Text28.Guid = "b88c1711da7648f3bbb2281b2040b198"
		Me.Text28.Name = "Text28"
		AddHandler Me.Text28.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text28__GetValue)
		Me.Text28.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
		Me.Text28.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text28.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text28.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.Text28.Interaction = Nothing
		Me.Text28.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text28.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text28.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text26
		'
		Me.Text26 = New Stimulsoft.Report.Components.StiText()
		Me.Text26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.52, 0.02, 0.78, 0.2)
		Me.Text26.Guid = "b0ba38d2a13a49ac95b209daeff735df"
		Me.Text26.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
		Me.Text26.Name = "Text26"
		AddHandler Me.Text26.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text26__GetValue)
		Me.Text26.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text26.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text26.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text26.Font = New System.Drawing.Font("Arial", 9.0!)
		Me.Text26.Interaction = Nothing
		Me.Text26.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text26.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text26.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
		Me.Text26.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'HorizontalLinePrimitive3
		'
		Me.HorizontalLinePrimitive3 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
		Me.HorizontalLinePrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.13, 0.22, 7.3, 0.01)
		Me.HorizontalLinePrimitive3.Color = System.Drawing.Color.Black
		Me.HorizontalLinePrimitive3.Guid = "eb6b26a321f9408495506a8dc5e55c65"
		Me.HorizontalLinePrimitive3.Name = "HorizontalLinePrimitive3"
		Me.HorizontalLinePrimitive3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
		Me.HorizontalLinePrimitive3.Interaction = Nothing
		Me.HorizontalLinePrimitive3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
		'
		'EndPointPrimitive10
		'
		Me.EndPointPrimitive10 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
		Me.EndPointPrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.43, 0.21, 0, 0)
		Me.EndPointPrimitive10.Name = "EndPointPrimitive10"
		Me.EndPointPrimitive10.ReferenceToGuid = "9291bccbaef34ea386775d0380498d77"
		Me.EndPointPrimitive10.Guid = Nothing
		Me.EndPointPrimitive10.Interaction = Nothing
		'
		'EndPointPrimitive11
		'
		Me.EndPointPrimitive11 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
		Me.EndPointPrimitive11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.13, 0.21, 0, 0)
		Me.EndPointPrimitive11.Name = "EndPointPrimitive11"
		Me.EndPointPrimitive11.ReferenceToGuid = "57a49733a1a447e4b18b90329e594013"
		Me.EndPointPrimitive11.Guid = Nothing
		Me.EndPointPrimitive11.Interaction = Nothing
		'
		'EndPointPrimitive13
		'
		Me.EndPointPrimitive13 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
		Me.EndPointPrimitive13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.32, 0.22, 0, 0)
		Me.EndPointPrimitive13.Name = "EndPointPrimitive13"
		Me.EndPointPrimitive13.ReferenceToGuid = "89f261d9eca74a0d9b3f7ff85b833a93"
		Me.EndPointPrimitive13.Guid = Nothing
		Me.EndPointPrimitive13.Interaction = Nothing
		'
		'EndPointPrimitive14
		'
		Me.EndPointPrimitive14 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
		Me.EndPointPrimitive14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.5, 0.21, 0, 0)
		Me.EndPointPrimitive14.Name = "EndPointPrimitive14"
		Me.EndPointPrimitive14.ReferenceToGuid = "32d91699cae0462fb264660f226e3a0a"
		Me.EndPointPrimitive14.Guid = Nothing
		Me.EndPointPrimitive14.Interaction = Nothing
		'
		'StartPointPrimitive13
		'
		Me.StartPointPrimitive13 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
		Me.StartPointPrimitive13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.32, -0.01, 0, 0)
		Me.StartPointPrimitive13.Name = "StartPointPrimitive13"
		Me.StartPointPrimitive13.ReferenceToGuid = "89f261d9eca74a0d9b3f7ff85b833a93"
		Me.StartPointPrimitive13.Guid = Nothing
		Me.StartPointPrimitive13.Interaction = Nothing
		'
		'StartPointPrimitive14
		'
		Me.StartPointPrimitive14 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
		Me.StartPointPrimitive14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.5, -0.02, 0, 0)
		Me.StartPointPrimitive14.Name = "StartPointPrimitive14"
		Me.StartPointPrimitive14.ReferenceToGuid = "32d91699cae0462fb264660f226e3a0a"
		Me.StartPointPrimitive14.Guid = Nothing
		Me.StartPointPrimitive14.Interaction = Nothing
		'
		'StartPointPrimitive10
		'
		Me.StartPointPrimitive10 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
		Me.StartPointPrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.43, -0.01, 0, 0)
		Me.StartPointPrimitive10.Name = "StartPointPrimitive10"
		Me.StartPointPrimitive10.ReferenceToGuid = "9291bccbaef34ea386775d0380498d77"
		Me.StartPointPrimitive10.Guid = Nothing
		Me.StartPointPrimitive10.Interaction = Nothing
		'
		'StartPointPrimitive11
		'
		Me.StartPointPrimitive11 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
		Me.StartPointPrimitive11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.13, -0.01, 0, 0)
		Me.StartPointPrimitive11.Name = "StartPointPrimitive11"
		Me.StartPointPrimitive11.ReferenceToGuid = "57a49733a1a447e4b18b90329e594013"
		Me.StartPointPrimitive11.Guid = Nothing
		Me.StartPointPrimitive11.Interaction = Nothing
		Me.Data1.DataRelationName = Nothing
		Me.Data1.Guid = Nothing
		Me.Data1.Interaction = Nothing
		Me.Data1.MasterComponent = Nothing
		'
		'ReportSummary1
		'
		Me.ReportSummary1 = New Stimulsoft.Report.Components.StiReportSummaryBand()
		Me.ReportSummary1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 2.77, 7.79, 0.28)
		Me.ReportSummary1.Guid = "c087473e036a4c5a87d014d43d767b45"
		Me.ReportSummary1.Name = "ReportSummary1"
		Me.ReportSummary1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.ReportSummary1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		'
		'Text8
		'
		Me.Text8 = New Stimulsoft.Report.Components.StiText()
		Me.Text8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.14, 0, 0.63, 0.2)
		Me.Text8.Guid = "e6dd499c84a04f4b911e35c6e8c5b376"
		Me.Text8.Name = "Text8"
		AddHandler Me.Text8.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text8__GetValue)
		Me.Text8.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text8.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text8.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text8.Interaction = Nothing
		Me.Text8.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text8.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text8.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text23
		'
		Me.Text23 = New Stimulsoft.Report.Components.StiText()
		Me.Text23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.51, 0, 0.8, 0.2)
		Me.Text23.Guid = "425287b81c414430827a16be1df7201b"
		Me.Text23.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
		Me.Text23.Name = "Text23"
		AddHandler Me.Text23.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text23__GetValue)
		Me.Text23.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text23.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text23.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text23.Interaction = Nothing
		Me.Text23.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text23.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text23.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
		Me.Text23.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.ReportSummary1.Interaction = Nothing
		'
		'VerticalLine1
		'
		Me.VerticalLine1 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
		Me.VerticalLine1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.13, 1.52, 0.01, 0.39)
		Me.VerticalLine1.Color = System.Drawing.Color.Black
		Me.VerticalLine1.Guid = "1a6175704242434faf883e205f7e3953"
		Me.VerticalLine1.Name = "VerticalLine1"
		Me.VerticalLine1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
		Me.VerticalLine1.Interaction = Nothing
		Me.VerticalLine1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
		'
		'VerticalLine2
		'
		Me.VerticalLine2 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
		Me.VerticalLine2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.53, 1.52, 0.01, 0.39)
		Me.VerticalLine2.Color = System.Drawing.Color.Black
		Me.VerticalLine2.Guid = "5dcc1ca49ebc4edfb719bbd948a0f5cb"
		Me.VerticalLine2.Name = "VerticalLine2"
		Me.VerticalLine2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
		Me.VerticalLine2.Interaction = Nothing
		Me.VerticalLine2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
		'
		'VerticalLine3
		'
		Me.VerticalLine3 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
		Me.VerticalLine3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.16, 1.52, 0.01, 0.39)
		Me.VerticalLine3.Color = System.Drawing.Color.Black
		Me.VerticalLine3.Guid = "cf6657e62b924a6d99ecab434b27824c"
		Me.VerticalLine3.Name = "VerticalLine3"
		Me.VerticalLine3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
		Me.VerticalLine3.Interaction = Nothing
		Me.VerticalLine3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
		'
		'VerticalLine4
		'
		Me.VerticalLine4 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
		Me.VerticalLine4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.88, 1.51, 0.01, 0.39)
		Me.VerticalLine4.Color = System.Drawing.Color.Black
		Me.VerticalLine4.Guid = "a4bf9f1571454ed4a65ad846c5dd96a4"
		Me.VerticalLine4.Name = "VerticalLine4"
		Me.VerticalLine4.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
		Me.VerticalLine4.Interaction = Nothing
		Me.VerticalLine4.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
		'
		'VerticalLine13
		'
		Me.VerticalLine13 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
		Me.VerticalLine13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.43, 1.52, 0.01, 0.39)
		Me.VerticalLine13.Color = System.Drawing.Color.Black
		Me.VerticalLine13.Guid = "e38ae8d0e0b7481ca79b0c0eeaac0cdb"
		Me.VerticalLine13.Name = "VerticalLine13"
		Me.VerticalLine13.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
		Me.VerticalLine13.Interaction = Nothing
		Me.VerticalLine13.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
		'
		'VerticalLinePrimitive1
		'
		Me.VerticalLinePrimitive1 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
		Me.VerticalLinePrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.5, 1.51, 0.01, 0.39)
		Me.VerticalLinePrimitive1.Color = System.Drawing.Color.Black
		Me.VerticalLinePrimitive1.Guid = "9c11a34c22724c58abed00b669e25d1b"
		Me.VerticalLinePrimitive1.Name = "VerticalLinePrimitive1"
		Me.VerticalLinePrimitive1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
		Me.VerticalLinePrimitive1.Interaction = Nothing
		Me.VerticalLinePrimitive1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
		'
		'VerticalLine12
		'
		Me.VerticalLine12 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
		Me.VerticalLine12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.43, 2.22, 0.01, 0.22)
		Me.VerticalLine12.Color = System.Drawing.Color.Black
		Me.VerticalLine12.Guid = "9291bccbaef34ea386775d0380498d77"
		Me.VerticalLine12.Name = "VerticalLine12"
		Me.VerticalLine12.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
		Me.VerticalLine12.Interaction = Nothing
		Me.VerticalLine12.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
		'
		'VerticalLine14
		'
		Me.VerticalLine14 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
		Me.VerticalLine14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.13, 2.22, 0.01, 0.22)
		Me.VerticalLine14.Color = System.Drawing.Color.Black
		Me.VerticalLine14.Guid = "57a49733a1a447e4b18b90329e594013"
		Me.VerticalLine14.Name = "VerticalLine14"
		Me.VerticalLine14.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
		Me.VerticalLine14.Interaction = Nothing
		Me.VerticalLine14.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
		'
		'VerticalLinePrimitive2
		'
		Me.VerticalLinePrimitive2 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
		Me.VerticalLinePrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.32, 2.22, 0.01, 0.23)
		Me.VerticalLinePrimitive2.Color = System.Drawing.Color.Black
		Me.VerticalLinePrimitive2.Guid = "89f261d9eca74a0d9b3f7ff85b833a93"
		Me.VerticalLinePrimitive2.Name = "VerticalLinePrimitive2"
		Me.VerticalLinePrimitive2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
		Me.VerticalLinePrimitive2.Interaction = Nothing
		Me.VerticalLinePrimitive2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
		'
		'VerticalLinePrimitive3
		'
		Me.VerticalLinePrimitive3 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
		Me.VerticalLinePrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.5, 2.21, 0.01, 0.23)
		Me.VerticalLinePrimitive3.Color = System.Drawing.Color.Black
		Me.VerticalLinePrimitive3.Guid = "32d91699cae0462fb264660f226e3a0a"
		Me.VerticalLinePrimitive3.Name = "VerticalLinePrimitive3"
		Me.VerticalLinePrimitive3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
		Me.VerticalLinePrimitive3.Interaction = Nothing
		Me.VerticalLinePrimitive3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
		'
		'VerticalLinePrimitive5
		'
		Me.VerticalLinePrimitive5 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
		Me.VerticalLinePrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.32, 1.52, 0.01, 0.39)
		Me.VerticalLinePrimitive5.Color = System.Drawing.Color.Black
		Me.VerticalLinePrimitive5.Guid = "d7c6f14c55204a719e004039d2eaa018"
		Me.VerticalLinePrimitive5.Name = "VerticalLinePrimitive5"
		Me.VerticalLinePrimitive5.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
		Me.VerticalLinePrimitive5.Interaction = Nothing
		Me.VerticalLinePrimitive5.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
		Me.Page1.ExcelSheetValue = Nothing
		Me.Page1.Interaction = Nothing
        Me.Page1.Margins = New Stimulsoft.Report.Components.StiMargins(0.39, 0.09, 0.01, 0.39)
        '
        'Page1_Watermark
        '
        Me.Page1_Watermark = New Stimulsoft.Report.Components.StiWatermark
        Me.Page1_Watermark.ShowBehind = True
        Me.Page1_Watermark.Font = New System.Drawing.Font("Arial", 50.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Page1_Watermark.Image = Nothing
        Me.Page1_Watermark.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer)))
        '
        'Lista_Cl_Fr_PrinterSettings
        '
        Me.Lista_Cl_Fr_PrinterSettings = New Stimulsoft.Report.Print.StiPrinterSettings()
        Me.PrinterSettings = Me.Lista_Cl_Fr_PrinterSettings
        '
        'Storing Pages in Collection
        '
        Me.Page1.Report = Me
        Me.Page1.Watermark = Me.Page1_Watermark
        Me.ReportTitle1.Page = Me.Page1
        Me.ReportTitle1.Parent = Me.Page1
        Me.Text7.Page = Me.Page1
        Me.Text7.Parent = Me.ReportTitle1
        Me.Text46.Page = Me.Page1
        Me.Text46.Parent = Me.ReportTitle1
        Me.Text47.Page = Me.Page1
        Me.Text47.Parent = Me.ReportTitle1
        Me.Text6.Page = Me.Page1
        Me.Text6.Parent = Me.ReportTitle1
        Me.Text9.Page = Me.Page1
        Me.Text9.Parent = Me.ReportTitle1
        Me.PageFooter1.Page = Me.Page1
        Me.PageFooter1.Parent = Me.Page1
        Me.Text44.Page = Me.Page1
        Me.Text44.Parent = Me.PageFooter1
        Me.Text45.Page = Me.Page1
        Me.Text45.Parent = Me.PageFooter1
        Me.PageHeaderBand1.Page = Me.Page1
        Me.PageHeaderBand1.Parent = Me.Page1
        Me.Text3.Page = Me.Page1
        Me.Text3.Parent = Me.PageHeaderBand1
        Me.Text5.Page = Me.Page1
        Me.Text5.Parent = Me.PageHeaderBand1
        Me.Text2.Page = Me.Page1
        Me.Text2.Parent = Me.PageHeaderBand1
        Me.Text4.Page = Me.Page1
        Me.Text4.Parent = Me.PageHeaderBand1
        Me.Text17.Page = Me.Page1
        Me.Text17.Parent = Me.PageHeaderBand1
        Me.Text30.Page = Me.Page1
        Me.Text30.Parent = Me.PageHeaderBand1
        Me.HorizontalLine2.Page = Me.Page1
        Me.HorizontalLine2.Parent = Me.PageHeaderBand1
        Me.StartPointPrimitive1.Page = Me.Page1
        Me.StartPointPrimitive1.Parent = Me.PageHeaderBand1
        Me.EndPointPrimitive1.Page = Me.Page1
        Me.EndPointPrimitive1.Parent = Me.PageHeaderBand1
        Me.StartPointPrimitive2.Page = Me.Page1
        Me.StartPointPrimitive2.Parent = Me.PageHeaderBand1
        Me.EndPointPrimitive2.Page = Me.Page1
        Me.EndPointPrimitive2.Parent = Me.PageHeaderBand1
        Me.StartPointPrimitive3.Page = Me.Page1
        Me.StartPointPrimitive3.Parent = Me.PageHeaderBand1
        Me.EndPointPrimitive3.Page = Me.Page1
        Me.EndPointPrimitive3.Parent = Me.PageHeaderBand1
        Me.StartPointPrimitive4.Page = Me.Page1
        Me.StartPointPrimitive4.Parent = Me.PageHeaderBand1
        Me.EndPointPrimitive4.Page = Me.Page1
        Me.EndPointPrimitive4.Parent = Me.PageHeaderBand1
        Me.StartPointPrimitive7.Page = Me.Page1
        Me.StartPointPrimitive7.Parent = Me.PageHeaderBand1
        Me.EndPointPrimitive7.Page = Me.Page1
        Me.EndPointPrimitive7.Parent = Me.PageHeaderBand1
        Me.StartPointPrimitive8.Page = Me.Page1
        Me.StartPointPrimitive8.Parent = Me.PageHeaderBand1
        Me.EndPointPrimitive8.Page = Me.Page1
        Me.EndPointPrimitive8.Parent = Me.PageHeaderBand1
        Me.HorizontalLine1.Page = Me.Page1
        Me.HorizontalLine1.Parent = Me.PageHeaderBand1
        Me.StartPointPrimitive5.Page = Me.Page1
        Me.StartPointPrimitive5.Parent = Me.PageHeaderBand1
        Me.EndPointPrimitive5.Page = Me.Page1
        Me.EndPointPrimitive5.Parent = Me.PageHeaderBand1
        Me.Data1.Page = Me.Page1
        Me.Data1.Parent = Me.Page1
        Me.Text1.Page = Me.Page1
        Me.Text1.Parent = Me.Data1
        Me.Text16.Page = Me.Page1
        Me.Text16.Parent = Me.Data1
        Me.Text25.Page = Me.Page1
        Me.Text25.Parent = Me.Data1
        Me.Text18.Page = Me.Page1
        Me.Text18.Parent = Me.Data1
        Me.Text28.Page = Me.Page1
        Me.Text28.Parent = Me.Data1
        Me.Text26.Page = Me.Page1
        Me.Text26.Parent = Me.Data1
        Me.HorizontalLinePrimitive3.Page = Me.Page1
        Me.HorizontalLinePrimitive3.Parent = Me.Data1
        Me.EndPointPrimitive10.Page = Me.Page1
        Me.EndPointPrimitive10.Parent = Me.Data1
        Me.EndPointPrimitive11.Page = Me.Page1
        Me.EndPointPrimitive11.Parent = Me.Data1
        Me.EndPointPrimitive13.Page = Me.Page1
        Me.EndPointPrimitive13.Parent = Me.Data1
        Me.EndPointPrimitive14.Page = Me.Page1
        Me.EndPointPrimitive14.Parent = Me.Data1
        Me.StartPointPrimitive13.Page = Me.Page1
        Me.StartPointPrimitive13.Parent = Me.Data1
        Me.StartPointPrimitive14.Page = Me.Page1
        Me.StartPointPrimitive14.Parent = Me.Data1
        Me.StartPointPrimitive10.Page = Me.Page1
        Me.StartPointPrimitive10.Parent = Me.Data1
        Me.StartPointPrimitive11.Page = Me.Page1
        Me.StartPointPrimitive11.Parent = Me.Data1
        Me.ReportSummary1.Page = Me.Page1
        Me.ReportSummary1.Parent = Me.Page1
        Me.Text8.Page = Me.Page1
        Me.Text8.Parent = Me.ReportSummary1
        Me.Text23.Page = Me.Page1
        Me.Text23.Parent = Me.ReportSummary1
        Me.VerticalLine1.Page = Me.Page1
        Me.VerticalLine1.Parent = Me.Page1
        Me.VerticalLine2.Page = Me.Page1
        Me.VerticalLine2.Parent = Me.Page1
        Me.VerticalLine3.Page = Me.Page1
        Me.VerticalLine3.Parent = Me.Page1
        Me.VerticalLine4.Page = Me.Page1
        Me.VerticalLine4.Parent = Me.Page1
        Me.VerticalLine13.Page = Me.Page1
        Me.VerticalLine13.Parent = Me.Page1
        Me.VerticalLinePrimitive1.Page = Me.Page1
        Me.VerticalLinePrimitive1.Parent = Me.Page1
        Me.VerticalLine12.Page = Me.Page1
        Me.VerticalLine12.Parent = Me.Page1
        Me.VerticalLine14.Page = Me.Page1
        Me.VerticalLine14.Parent = Me.Page1
        Me.VerticalLinePrimitive2.Page = Me.Page1
        Me.VerticalLinePrimitive2.Parent = Me.Page1
        Me.VerticalLinePrimitive3.Page = Me.Page1
        Me.VerticalLinePrimitive3.Parent = Me.Page1
        Me.VerticalLinePrimitive5.Page = Me.Page1
        Me.VerticalLinePrimitive5.Parent = Me.Page1

		'
		'Lista_Cl_FrWordsToEnd
		'
		AddHandler Me.Data1.BeginRender, New System.EventHandler(AddressOf Me.Data1__BeginRender)
		AddHandler Me.Data1.EndRender, New System.EventHandler(AddressOf Me.Data1__EndRender)
		AddHandler Me.Data1.Rendering, New System.EventHandler(AddressOf Me.Data1__Rendering)
		AddHandler Me.EndRender, New System.EventHandler(AddressOf Me.Lista_Cl_FrWordsToEnd__EndRender)
		'
		'AggregateFunctions
		'
		Me.AggregateFunctions = New Object() {Me.Text23_Sum}
		'
		'ReportTitle1
		'
		Me.ReportTitle1.Components.Clear()
		Me.ReportTitle1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text7, Me.Text46, Me.Text47, Me.Text6, Me.Text9})
		'
		'PageFooter1
		'
		Me.PageFooter1.Components.Clear()
		Me.PageFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text44, Me.Text45})
		'
		'PageHeaderBand1
		'
		Me.PageHeaderBand1.Components.Clear()
		Me.PageHeaderBand1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text3, Me.Text5, Me.Text2, Me.Text4, Me.Text17, Me.Text30, Me.HorizontalLine2, Me.StartPointPrimitive1, Me.EndPointPrimitive1, Me.StartPointPrimitive2, Me.EndPointPrimitive2, Me.StartPointPrimitive3, Me.EndPointPrimitive3, Me.StartPointPrimitive4, Me.EndPointPrimitive4, Me.StartPointPrimitive7, Me.EndPointPrimitive7, Me.StartPointPrimitive8, Me.EndPointPrimitive8, Me.HorizontalLine1, Me.StartPointPrimitive5, Me.EndPointPrimitive5})
		'
		'Data1
		'
		Me.Data1.Components.Clear()
		Me.Data1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text1, Me.Text16, Me.Text25, Me.Text18, Me.Text28, Me.Text26, Me.HorizontalLinePrimitive3, Me.EndPointPrimitive10, Me.EndPointPrimitive11, Me.EndPointPrimitive13, Me.EndPointPrimitive14, Me.StartPointPrimitive13, Me.StartPointPrimitive14, Me.StartPointPrimitive10, Me.StartPointPrimitive11})
		'
		'ReportSummary1
		'
		Me.ReportSummary1.Components.Clear()
		Me.ReportSummary1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text8, Me.Text23})
		'
		'Page1
		'
		Me.Page1.Components.Clear()
		Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.ReportTitle1, Me.PageFooter1, Me.PageHeaderBand1, Me.Data1, Me.ReportSummary1, Me.VerticalLine1, Me.VerticalLine2, Me.VerticalLine3, Me.VerticalLine4, Me.VerticalLine13, Me.VerticalLinePrimitive1, Me.VerticalLine12, Me.VerticalLine14, Me.VerticalLinePrimitive2, Me.VerticalLinePrimitive3, Me.VerticalLinePrimitive5})

		Me.Pages.Clear()
		Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})
		'
		'wtbl
		'
		Me.wtbl.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {new Stimulsoft.Report.Dictionary.StiDataColumn("DATA", "DATA", "DATA", GetType(System.DateTime)), new Stimulsoft.Report.Dictionary.StiDataColumn("EXPLICATII", "EXPLICATII", "EXPLICATII", GetType(System.String)), new Stimulsoft.Report.Dictionary.StiDataColumn("DENCF", "DENCF", "DENCF", GetType(System.String)), new Stimulsoft.Report.Dictionary.StiDataColumn("NR_ACT", "NR_ACT", "NR_ACT", GetType(System.String)), new Stimulsoft.Report.Dictionary.StiDataColumn("SUMA", "SUMA", "SUMA", GetType(System.Decimal))})
		Me.DataSources.Add(Me.wtbl)
	End Sub
#End Region

#Region "CLS DataSource"

	''' <summary>
	''' Typed accessors for the current row of wtbl. Each column name string must match the one
	''' registered in InitializeComponent.
	''' </summary>
	Public Class wtblDataSource
		Inherits Stimulsoft.Report.Dictionary.StiDataTableSource
		Public Sub New()
			' Name and alias are both "wtbl". This name must match Data1.DataSourceName and the
			' "wtbl." prefixes passed to the null checks.
			MyBase.New("wtbl", "wtbl")
		End Sub

		Public Overridable ReadOnly Property DATA() As System.DateTime
			Get
				' ChangeType converts whatever the row holds to DateTime. Text16 checks for null
				' before reading this property, so null dates never reach the conversion there.
				Return ChangeType(MyBase.Item("DATA"), GetType(System.DateTime), True)
			End Get
		End Property

		Public Overridable ReadOnly Property EXPLICATII() As String
			Get
				' EXPLICATII, DENCF and NR_ACT follow the same pattern: the row value is converted
				' to String through ChangeType and returned.
				Return ChangeType(MyBase.Item("EXPLICATII"), GetType(String), True)
			End Get
		End Property

		Public Overridable ReadOnly Property DENCF() As String
			Get
				Return ChangeType(MyBase.Item("DENCF"), GetType(String), True)
			End Get
		End Property

		Public Overridable ReadOnly Property NR_ACT() As String
			Get
				Return ChangeType(MyBase.Item("NR_ACT"), GetType(String), True)
			End Get
		End Property

		Public Overridable ReadOnly Property SUMA() As Decimal
			Get
				' SUMA is both displayed per row and fed into the grand total, so its type must
				' stay Decimal to match the sum service.
				Return ChangeType(MyBase.Item("SUMA"), GetType(Decimal), True)
			End Get
		End Property
	End Class
#End Region
End Class
