''' <summary>
''' Report listing each employee's dependants. Rows come from the wtbl data source and are grouped
''' per employee under a fixed page header, with totals-free group footers.
''' </summary>
Public Class Coasigurati
    Inherits Stimulsoft.Report.StiReport
	''' <summary>
	''' Set by the caller before rendering. Text7 prints varTitlu as the title, Text46 prints
	''' var_densoc, and Text47 prints var_cf after its label.
	''' </summary>
	Public varTitlu As String
	''' <summary>
	''' InitializeComponent resets varTitlu, var_cf and var_densoc to fixed defaults, and the
	''' constructor runs it. A caller must therefore assign these fields after New returns, or the
	''' defaults print instead.
	''' </summary>
	Public var_cf As String
	Public var_densoc As String

  ''' <summary>
  ''' Single A4 page, 8.27 by 11.69 inches, that holds every band. TitleBeforeHeader puts
  ''' ReportTitle1 above PageHeader1 on the page where the title appears.
  ''' </summary>
  Public Page1 As Stimulsoft.Report.Components.StiPage
  ''' <summary>
  ''' Title band holding Text7, Text46 and Text47, all filled from the caller's variables rather
  ''' than from wtbl.
  ''' </summary>
  Public ReportTitle1 As Stimulsoft.Report.Components.StiReportTitleBand
  Public Text7 As Stimulsoft.Report.Components.StiText
  Public Text46 As Stimulsoft.Report.Components.StiText
  Public Text47 As Stimulsoft.Report.Components.StiText
  ''' <summary>
  ''' Footer band holding Text44, the deferred page counter, and Text10, a fixed text.
  ''' </summary>
  Public PageFooter1 As Stimulsoft.Report.Components.StiPageFooterBand
  Public Text44 As Stimulsoft.Report.Components.StiText
  Public Text10 As Stimulsoft.Report.Components.StiText
  ''' <summary>
  ''' Header band holding the six column captions and the point primitives that anchor the frame.
  ''' The frame is Rectangle1 at y 1.26 with height 0.41, which fits inside this band's y 1.24 with
  ''' height 0.45.
  ''' </summary>
  Public PageHeader1 As Stimulsoft.Report.Components.StiPageHeaderBand
  Public Text4 As Stimulsoft.Report.Components.StiText
  Public Text5 As Stimulsoft.Report.Components.StiText
  Public Text12 As Stimulsoft.Report.Components.StiText
  Public Text16 As Stimulsoft.Report.Components.StiText
  Public Text17 As Stimulsoft.Report.Components.StiText
  Public Text18 As Stimulsoft.Report.Components.StiText
  ''' <summary>
  ''' Each Start/End point pair shares a ReferenceToGuid with Rectangle1 or one of the vertical
  ''' lines, which ties that frame to the page header band. Changing either Guid breaks the link.
  ''' </summary>
  Public EndPointPrimitive1 As Stimulsoft.Report.Components.StiEndPointPrimitive
  Public StartPointPrimitive3 As Stimulsoft.Report.Components.StiStartPointPrimitive
  Public EndPointPrimitive3 As Stimulsoft.Report.Components.StiEndPointPrimitive
  Public StartPointPrimitive4 As Stimulsoft.Report.Components.StiStartPointPrimitive
  Public EndPointPrimitive4 As Stimulsoft.Report.Components.StiEndPointPrimitive
  Public StartPointPrimitive6 As Stimulsoft.Report.Components.StiStartPointPrimitive
  Public EndPointPrimitive6 As Stimulsoft.Report.Components.StiEndPointPrimitive
  Public EndPointPrimitive7 As Stimulsoft.Report.Components.StiEndPointPrimitive
  Public StartPointPrimitive1 As Stimulsoft.Report.Components.StiStartPointPrimitive
  Public StartPointPrimitive7 As Stimulsoft.Report.Components.StiStartPointPrimitive
  ''' <summary>
  ''' Sits directly on Page1, outside every band, and prints only a line break.
  ''' </summary>
  Public Text45 As Stimulsoft.Report.Components.StiText
  ''' <summary>
  ''' Starts a new group each time the key from GroupHeader3__GetValue changes. Its only content is
  ''' the Text22 caption.
  ''' </summary>
  Public GroupHeader3 As Stimulsoft.Report.Components.StiGroupHeaderBand
  Public Text22 As Stimulsoft.Report.Components.StiText
  ''' <summary>
  ''' Detail band over wtbl, sorted ascending by NUME and filtered row by row through
  ''' Data1__GetFilter.
  ''' </summary>
  Public Data1 As Stimulsoft.Report.Components.StiDataBand
  Public Text8 As Stimulsoft.Report.Components.StiText
  Public Text1 As Stimulsoft.Report.Components.StiText
  Public Text13 As Stimulsoft.Report.Components.StiText
  Public Text14 As Stimulsoft.Report.Components.StiText
  Public Text2 As Stimulsoft.Report.Components.StiText
  Public Text6 As Stimulsoft.Report.Components.StiText
  Public Text11 As Stimulsoft.Report.Components.StiText
  ''' <summary>
  ''' Thin white band, 0.07 inches high with no components, that closes each group as spacing before
  ''' the next group header.
  ''' </summary>
  Public GroupFooter1 As Stimulsoft.Report.Components.StiGroupFooterBand
  ''' <summary>
  ''' The frame primitives sit on Page1 but share Guids with the header's point primitives. The
  ''' vertical lines at x 1.48, 4.23, 5.04 and 5.9 divide the caption columns.
  ''' </summary>
  Public Rectangle1 As Stimulsoft.Report.Components.StiRectanglePrimitive
  Public VerticalLine2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
  Public VerticalLine3 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
  Public VerticalLine5 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
  Public VerticalLine6 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
  ''' <summary>
  ''' Watermark font is Arial 100 with a brush of alpha 50 over black; no image is set.
  ''' </summary>
  Public Page1_Watermark As Stimulsoft.Report.Components.StiWatermark
  Public Coasigurati_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings
  ''' <summary>
  ''' Its columns are registered at the end of InitializeComponent. Every band and expression reads
  ''' the current row through it.
  ''' </summary>
  Public wtbl As wtblDataSource


#Region "Constructor declaration"
    ''' <summary>
    ''' Everything is built here: components, handlers, variables, and the wtbl columns and its
    ''' registration in DataSources.
    ''' </summary>
    Public Sub New()
        Me.InitializeComponent()
    End Sub
#End Region

''' <summary>
''' Each GetValue handler is attached by AddHandler in InitializeComponent and runs when its
''' component is rendered. ToString(sender, value, true) turns the value into printable text.
''' </summary>
Public Sub Text7__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
       e.Value = ToString(sender, varTitlu, true)
End Sub
Public Sub Text46__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
       e.Value = ToString(sender, var_densoc, true)
End Sub
Public Sub Text47__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
       ' The label is joined before the code, so var_cf "12345" prints "Cod fiscal : 12345".
       e.Value = "Cod fiscal : " + ToString(sender, var_cf, true)
End Sub
Public Sub Text44__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
      ' The "#%#" prefix and StoreToPrinted hold this value back until rendering ends. At that
      ' point the EndRender handler swaps in Text44_GetValue_End.
      e.Value = "#%#pagina {PageNumber}/{TotalPageCount}"
    e.StoreToPrinted = True
  End Sub
  Public Function Text44_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
	' Runs only after rendering, so TotalPageCount is final. For page 2 of 5 this gives "pagina
	' 2/5".
	Dim reportValue As String = "pagina " + ToString(sender, PageNumber, true) + "/" + ToString(sender, TotalPageCount, true)
	Return reportValue
  End Function
  ''' <summary>
  ''' Fixed footer text, printed unchanged on every page.
  ''' </summary>
  Public Sub Text10__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = "(c) Nordvale S.R.L.          www.nordvale.example"
  End Sub
  ''' <summary>
  ''' Constant captions in PageHeader1, each placed above its Data1 cell. For example, "Grad
  ''' rudenie" at x 4.3 sits over Text6 (GRADR) at 4.25, and "CNP" at 5.1 over Text2 at 5.04. Moving
  ''' a data cell means moving its caption too.
  ''' </summary>
  Public Sub Text4__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = "In intretinere"
  End Sub
  Public Sub Text5__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = "Salariat"
  End Sub
  Public Sub Text12__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = "Grad rudenie"
  End Sub
  Public Sub Text16__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = "CNP"
  End Sub
  Public Sub Text17__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = "De la"
  End Sub
  Public Sub Text18__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = "pana la"
  End Sub
  ''' <summary>
  ''' Text45's only output.
  ''' </summary>
  Public Sub Text45__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = vbCrLf
  End Sub
  Public Sub GroupHeader3__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
     ' Group key. With NUMSAL "A" and ID_PERS 42 the key is "A+42". ID_PERS keeps two employees
     ' with the same name in separate groups. The separator keeps "A1"+"2" apart from "A"+"12".
     e.Value = wtbl.NUMSAL + "+" + wtbl.ID_PERS.ToString
  End Sub
  Public Sub Text22__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    ' Group caption only. The grouping itself follows the key above, not MARCA.
    e.Value = ToString(sender, wtbl.MARCA, true) + " - " + ToString(sender, wtbl.NUMSAL, true)
  End Sub
  Public Sub Data1__GetFilter(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiFilterEventArgs)
     ' Only rows whose ALES converts to exactly 1 are printed. Any other value, including 0, drops
     ' the row.
     e.Value = CType(ChangeType(wtbl.ALES, GetType(Decimal), true), Decimal) = 1
  End Sub
  Public Sub Text8__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    ' Row counter shown with a trailing dot, for example "3.".
    e.Value = ToString(sender, Line, true) + "."
  End Sub
  Public Sub Text1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    ' The dependant's name. Data1 sorts on this same NUME column, so rows print in ascending name
    ' order.
    e.Value = ToString(sender, wtbl.NUME, true)
  End Sub
  Public Sub Text13__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    ' Short-date format ("d") of the start of the covered period.
    e.Value = Text13.TextFormat.Format(CheckExcelValue(sender, wtbl.D1))
  End Sub
  Private Sub Text14_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
    ' Rows whose D2 falls in year 2500 have this end-date cell disabled, so nothing prints in it.
    If (Stimulsoft.Report.Dictionary.StiFunctionsDate.Year(wtbl.D2) = 2500) Then
      CType(sender,Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
      CType(sender,Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
      Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0F), (Stimulsoft.Report.Components.StiConditionPermissions.Font Or Stimulsoft.Report.Components.StiConditionPermissions.FontSize Or Stimulsoft.Report.Components.StiConditionPermissions.FontStyleBold Or Stimulsoft.Report.Components.StiConditionPermissions.FontStyleItalic Or Stimulsoft.Report.Components.StiConditionPermissions.FontStyleUnderline Or Stimulsoft.Report.Components.StiConditionPermissions.FontStyleStrikeout Or Stimulsoft.Report.Components.StiConditionPermissions.TextColor Or Stimulsoft.Report.Components.StiConditionPermissions.BackColor))
      CType(sender,Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
      CType(sender,Stimulsoft.Report.Components.StiComponent).Enabled = False
    End If
  End Sub
  ''' <summary>
  ''' Uses the same "d" date format as Text13. Text14_Conditions runs as BeforePrint for each row
  ''' and can disable this cell before it prints.
  ''' </summary>
  Public Sub Text14__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    e.Value = Text14.TextFormat.Format(CheckExcelValue(sender, wtbl.D2))
  End Sub
  Public Sub Text2__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    ' Printed as the string it is stored as, with no numeric conversion, in the column under the
    ' "CNP" caption.
    e.Value = ToString(sender, wtbl.CNP, true)
  End Sub
  Public Sub Text6__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    ' Relationship text, printed in the column under "Grad rudenie".
    e.Value = ToString(sender, wtbl.GRADR, true)
  End Sub
  ''' <summary>
  ''' Uses the same year-2500 test on D2 as Text14_Conditions. The two must stay in step, or a dash
  ''' prints with no end date beside it, or the reverse.
  ''' </summary>
  Private Sub Text11_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
    If (Stimulsoft.Report.Dictionary.StiFunctionsDate.Year(wtbl.D2) = 2500) Then
      CType(sender,Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
      CType(sender,Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
      Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0F), (Stimulsoft.Report.Components.StiConditionPermissions.Font Or Stimulsoft.Report.Components.StiConditionPermissions.FontSize Or Stimulsoft.Report.Components.StiConditionPermissions.FontStyleBold Or Stimulsoft.Report.Components.StiConditionPermissions.FontStyleItalic Or Stimulsoft.Report.Components.StiConditionPermissions.FontStyleUnderline Or Stimulsoft.Report.Components.StiConditionPermissions.FontStyleStrikeout Or Stimulsoft.Report.Components.StiConditionPermissions.TextColor Or Stimulsoft.Report.Components.StiConditionPermissions.BackColor))
      CType(sender,Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
      CType(sender,Stimulsoft.Report.Components.StiComponent).Enabled = False
    End If
  End Sub
  Public Sub Text11__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
    ' Constant separator printed between the two dates.
    e.Value = Text11.TextFormat.Format(CheckExcelValue(sender, "-"))
  End Sub
  ''' <summary>
  ''' Hooked to EndRender, so the page-number text is replaced only after all pages exist.
  ''' </summary>
  Public Sub CoasiguratiWordsToEnd__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
    ' After this call Text44 takes its text from Text44_GetValue_End instead of the "#%#"
    ' placeholder expression.
    Text44.SetText(AddressOf Text44_GetValue_End)
  End Sub

  Private Sub InitializeComponent()
    Me.wtbl = New wtblDataSource
    '
    'Dictionary
    '
    Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "", "", "", GetType(String), "", true, false, false))
    Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "varTitlu", "varTitlu", "", GetType(String), "''", false, false, false))
    Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_cf", "var_cf", "", GetType(String), "", false, false, false))
    Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_densoc", "var_densoc", "", GetType(String), "", false, false, false))
    '
    'Coasigurati
    '
    Me.NeedsCompiling = false
    Me.varTitlu = "''"
    Me.var_cf = ""
    Me.var_densoc = ""
    Me.EngineVersion = Stimulsoft.Report.Engine.StiEngineVersion.EngineV2
    Me.PreviewSettings = 30281823
    Me.ReferencedAssemblies = New String() {
        "System.Dll",
        "System.Drawing.Dll",
        "System.Windows.Forms.Dll",
        "System.Data.Dll",
        "System.Xml.Dll",
        "Stimulsoft.Controls.Dll",
        "Stimulsoft.Base.Dll",
        "Stimulsoft.Report.Dll"}
    Me.ReportAlias = "Coasigurati"
    Me.ReportChanged = New Date(2016, 12, 20, 17, 3, 23, 11)
    Me.ReportCreated = New Date(2008, 12, 19, 13, 2, 38, 0)
    Me.ReportFile = "D:\b_teh\salarii_app\reports\lcoasig.mrt"
    Me.ReportGuid = "cd61566a750d442da4b9a39fdb2ae34b"
    Me.ReportName = "Coasigurati"
    Me.ReportUnit = Stimulsoft.Report.StiReportUnitType.Inches
    Me.ReportVersion = "2011.1.904"
    Me.ScriptLanguage = Stimulsoft.Report.StiReportLanguageType.VB
    '
    'Page1
    '
    Me.Page1 = New Stimulsoft.Report.Components.StiPage
    Me.Page1.Guid = "fe8ef520d51d44598185d65f0518b118"
    Me.Page1.Name = "Page1"
    Me.Page1.PageHeight = 11.69
    Me.Page1.PageWidth = 8.27
    Me.Page1.PaperSize = System.Drawing.Printing.PaperKind.A4
    Me.Page1.TitleBeforeHeader = true
    Me.Page1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 2, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Page1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    '
    'ReportTitle1
    '
    Me.ReportTitle1 = New Stimulsoft.Report.Components.StiReportTitleBand
    Me.ReportTitle1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0.15, 8.07, 0.79)
    Me.ReportTitle1.Name = "ReportTitle1"
    Me.ReportTitle1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.ReportTitle1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    '
    'Text7
    '
    Me.Text7 = New Stimulsoft.Report.Components.StiText
    Me.Text7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.96, 0.46, 4.38, 0.2)
    Me.Text7.Name = "Text7"
    AddHandler Text7.GetValue, AddressOf Me.Text7__GetValue
    Me.Text7.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
    Me.Text7.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text7.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
    Me.Text7.Guid = Nothing
    Me.Text7.Interaction = Nothing
    Me.Text7.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text7.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text7.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    '
    'Text46
    '
    Me.Text46 = New Stimulsoft.Report.Components.StiText
    Me.Text46.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.69, 0.14, 3.45, 0.21)
    Me.Text46.Name = "Text46"
    AddHandler Text46.GetValue, AddressOf Me.Text46__GetValue
    Me.Text46.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
    Me.Text46.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text46.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text46.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
    Me.Text46.Guid = Nothing
    Me.Text46.Interaction = Nothing
    Me.Text46.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text46.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text46.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    '
    'Text47
    '
    Me.Text47 = New Stimulsoft.Report.Components.StiText
    Me.Text47.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.7, 0.35, 2.34, 0.2)
    Me.Text47.Name = "Text47"
    AddHandler Text47.GetValue, AddressOf Me.Text47__GetValue
    Me.Text47.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
    Me.Text47.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text47.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text47.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
    Me.Text47.Guid = Nothing
    Me.Text47.Interaction = Nothing
    Me.Text47.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text47.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text47.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)

    Me.ReportTitle1.Guid = Nothing
    Me.ReportTitle1.Interaction = Nothing
    '
    'PageFooter1
    '
    Me.PageFooter1 = New Stimulsoft.Report.Components.StiPageFooterBand
    Me.PageFooter1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 11.3, 8.07, 0.29)
    Me.PageFooter1.Name = "PageFooter1"
    Me.PageFooter1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.PageFooter1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    '
    'Text44
    '
    Me.Text44 = New Stimulsoft.Report.Components.StiText
    Me.Text44.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.22, 0.03, 2.05, 0.2)
    Me.Text44.Name = "Text44"
    AddHandler Text44.GetValue, AddressOf Me.Text44__GetValue
    Me.Text44.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
    Me.Text44.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text44.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text44.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Italic)
    Me.Text44.Guid = Nothing
    Me.Text44.Interaction = Nothing
    Me.Text44.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text44.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text44.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    '
    'Text10
    '
    Me.Text10 = New Stimulsoft.Report.Components.StiText
    Me.Text10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.14, 0.04, 2.36, 0.2)
    Me.Text10.Guid = "f02ea08c2c154fe1965feacdad49a785"
    Me.Text10.Name = "Text10"
    AddHandler Text10.GetValue, AddressOf Me.Text10__GetValue
    Me.Text10.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
    Me.Text10.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text10.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Italic)
    Me.Text10.Interaction = Nothing
    Me.Text10.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text10.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text10.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)

    Me.PageFooter1.Guid = Nothing
    Me.PageFooter1.Interaction = Nothing
    '
    'PageHeader1
    '
    Me.PageHeader1 = New Stimulsoft.Report.Components.StiPageHeaderBand
    Me.PageHeader1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 1.24, 8.07, 0.45)
    Me.PageHeader1.Name = "PageHeader1"
    Me.PageHeader1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.PageHeader1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    '
    'Text4
    '
    Me.Text4 = New Stimulsoft.Report.Components.StiText
    Me.Text4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.77, 0.11, 1.35, 0.2)
    Me.Text4.Name = "Text4"
    AddHandler Text4.GetValue, AddressOf Me.Text4__GetValue
    Me.Text4.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
    Me.Text4.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text4.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text4.Font = New System.Drawing.Font("Arial", 8.0!)
    Me.Text4.Guid = Nothing
    Me.Text4.Interaction = Nothing
    Me.Text4.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text4.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text4.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    '
    'Text5
    '
    Me.Text5 = New Stimulsoft.Report.Components.StiText
    Me.Text5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.41, 0.11, 0.54, 0.2)
    Me.Text5.Name = "Text5"
    AddHandler Text5.GetValue, AddressOf Me.Text5__GetValue
    Me.Text5.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
    Me.Text5.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text5.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text5.Font = New System.Drawing.Font("Arial", 8.0!)
    Me.Text5.Guid = Nothing
    Me.Text5.Interaction = Nothing
    Me.Text5.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text5.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text5.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    '
    'Text12
    '
    Me.Text12 = New Stimulsoft.Report.Components.StiText
    Me.Text12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.3, 0.13, 0.72, 0.2)
    Me.Text12.Guid = "33cfad8471f049419b6ef3e08cf984d2"
    Me.Text12.Name = "Text12"
    AddHandler Text12.GetValue, AddressOf Me.Text12__GetValue
    Me.Text12.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
    Me.Text12.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text12.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text12.Font = New System.Drawing.Font("Arial", 8.0!)
    Me.Text12.Interaction = Nothing
    Me.Text12.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text12.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text12.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    '
    'Text16
    '
    Me.Text16 = New Stimulsoft.Report.Components.StiText
    Me.Text16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.1, 0.15, 0.72, 0.2)
    Me.Text16.Guid = "7c8b39cf8c8f439db98a83140770e890"
    Me.Text16.Name = "Text16"
    AddHandler Text16.GetValue, AddressOf Me.Text16__GetValue
    Me.Text16.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
    Me.Text16.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text16.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text16.Font = New System.Drawing.Font("Arial", 8.0!)
    Me.Text16.Interaction = Nothing
    Me.Text16.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text16.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text16.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    '
    'Text17
    '
    Me.Text17 = New Stimulsoft.Report.Components.StiText
    Me.Text17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.09, 0.13, 0.41, 0.2)
    Me.Text17.Guid = "2c2f18213422477db8aae5918b948d40"
    Me.Text17.Name = "Text17"
    AddHandler Text17.GetValue, AddressOf Me.Text17__GetValue
    Me.Text17.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
    Me.Text17.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text17.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text17.Font = New System.Drawing.Font("Arial", 8.0!)
    Me.Text17.Interaction = Nothing
    Me.Text17.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text17.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text17.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    '
    'Text18
    '
    Me.Text18 = New Stimulsoft.Report.Components.StiText
    Me.Text18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.81, 0.14, 0.41, 0.2)
    Me.Text18.Guid = "3f9c4de007a14d47a20c7a9eaecdd618"
    Me.Text18.Name = "Text18"
    AddHandler Text18.GetValue, AddressOf Me.Text18__GetValue
    Me.Text18.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
    Me.Text18.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text18.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text18.Font = New System.Drawing.Font("Arial", 8.0!)
    Me.Text18.Interaction = Nothing
    Me.Text18.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text18.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text18.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    '
    'EndPointPrimitive1
    '
    Me.EndPointPrimitive1 = New Stimulsoft.Report.Components.StiEndPointPrimitive
    Me.EndPointPrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.26, 0.43, 0, 0)
    Me.EndPointPrimitive1.Name = "EndPointPrimitive1"
    Me.EndPointPrimitive1.ReferenceToGuid = "6550361ca6ea421a9fcd85417bd59bfa"
    Me.EndPointPrimitive1.Guid = Nothing
    Me.EndPointPrimitive1.Interaction = Nothing
    '
    'StartPointPrimitive3
    '
    Me.StartPointPrimitive3 = New Stimulsoft.Report.Components.StiStartPointPrimitive
    Me.StartPointPrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.48, 0.02, 0, 0)
    Me.StartPointPrimitive3.Name = "StartPointPrimitive3"
    Me.StartPointPrimitive3.ReferenceToGuid = "c0d69983bfcc4ec9b6b09f4857bbbc00"
    Me.StartPointPrimitive3.Guid = Nothing
    Me.StartPointPrimitive3.Interaction = Nothing
    '
    'EndPointPrimitive3
    '
    Me.EndPointPrimitive3 = New Stimulsoft.Report.Components.StiEndPointPrimitive
    Me.EndPointPrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.48, 0.43, 0, 0)
    Me.EndPointPrimitive3.Name = "EndPointPrimitive3"
    Me.EndPointPrimitive3.ReferenceToGuid = "c0d69983bfcc4ec9b6b09f4857bbbc00"
    Me.EndPointPrimitive3.Guid = Nothing
    Me.EndPointPrimitive3.Interaction = Nothing
    '
    'StartPointPrimitive4
    '
    Me.StartPointPrimitive4 = New Stimulsoft.Report.Components.StiStartPointPrimitive
    Me.StartPointPrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.9, 0.02, 0, 0)
    Me.StartPointPrimitive4.Name = "StartPointPrimitive4"
    Me.StartPointPrimitive4.ReferenceToGuid = "41679477599b4903b65bb60d68a12147"
    Me.StartPointPrimitive4.Guid = Nothing
    Me.StartPointPrimitive4.Interaction = Nothing
    '
    'EndPointPrimitive4
    '
    Me.EndPointPrimitive4 = New Stimulsoft.Report.Components.StiEndPointPrimitive
    Me.EndPointPrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.9, 0.43, 0, 0)
    Me.EndPointPrimitive4.Name = "EndPointPrimitive4"
    Me.EndPointPrimitive4.ReferenceToGuid = "41679477599b4903b65bb60d68a12147"
    Me.EndPointPrimitive4.Guid = Nothing
    Me.EndPointPrimitive4.Interaction = Nothing
    '
    'StartPointPrimitive6
    '
    Me.StartPointPrimitive6 = New Stimulsoft.Report.Components.StiStartPointPrimitive
    Me.StartPointPrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.23, 0.02, 0, 0)
    Me.StartPointPrimitive6.Name = "StartPointPrimitive6"
    Me.StartPointPrimitive6.ReferenceToGuid = "5f6284078b3445adacfc455d4862e115"
    Me.StartPointPrimitive6.Guid = Nothing
    Me.StartPointPrimitive6.Interaction = Nothing
    '
    'EndPointPrimitive6
    '
    Me.EndPointPrimitive6 = New Stimulsoft.Report.Components.StiEndPointPrimitive
    Me.EndPointPrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.23, 0.43, 0, 0)
    Me.EndPointPrimitive6.Name = "EndPointPrimitive6"
    Me.EndPointPrimitive6.ReferenceToGuid = "5f6284078b3445adacfc455d4862e115"
    Me.EndPointPrimitive6.Guid = Nothing
    Me.EndPointPrimitive6.Interaction = Nothing
    '
    'EndPointPrimitive7
    '
    Me.EndPointPrimitive7 = New Stimulsoft.Report.Components.StiEndPointPrimitive
    Me.EndPointPrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.04, 0.43, 0, 0)
    Me.EndPointPrimitive7.Name = "EndPointPrimitive7"
    Me.EndPointPrimitive7.ReferenceToGuid = "00b31b1ceaeb41c0ac89aaae0f071e26"
    Me.EndPointPrimitive7.Guid = Nothing
    Me.EndPointPrimitive7.Interaction = Nothing
    '
    'StartPointPrimitive1
    '
    Me.StartPointPrimitive1 = New Stimulsoft.Report.Components.StiStartPointPrimitive
    Me.StartPointPrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.13, 0.02, 0, 0)
    Me.StartPointPrimitive1.Name = "StartPointPrimitive1"
    Me.StartPointPrimitive1.ReferenceToGuid = "6550361ca6ea421a9fcd85417bd59bfa"
    Me.StartPointPrimitive1.Guid = Nothing
    Me.StartPointPrimitive1.Interaction = Nothing
    '
    'StartPointPrimitive7
    '
    Me.StartPointPrimitive7 = New Stimulsoft.Report.Components.StiStartPointPrimitive
    Me.StartPointPrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.04, 0.02, 0, 0)
    Me.StartPointPrimitive7.Name = "StartPointPrimitive7"
    Me.StartPointPrimitive7.ReferenceToGuid = "00b31b1ceaeb41c0ac89aaae0f071e26"
    Me.StartPointPrimitive7.Guid = Nothing
    Me.StartPointPrimitive7.Interaction = Nothing

    Me.PageHeader1.Guid = Nothing
    Me.PageHeader1.Interaction = Nothing
    '
    'Text45
    '
    Me.Text45 = New Stimulsoft.Report.Components.StiText
    Me.Text45.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.92, 1, 1.35, 0.15)
    Me.Text45.Name = "Text45"
    AddHandler Text45.GetValue, AddressOf Me.Text45__GetValue
    Me.Text45.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
    Me.Text45.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text45.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text45.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Italic)
    Me.Text45.Guid = Nothing
    Me.Text45.Interaction = Nothing
    Me.Text45.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text45.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text45.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    '
    'GroupHeader3
    '
    Me.GroupHeader3 = New Stimulsoft.Report.Components.StiGroupHeaderBand
    Me.GroupHeader3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 1.99, 8.07, 0.24)
    AddHandler GroupHeader3.GetValue, AddressOf Me.GroupHeader3__GetValue
    Me.GroupHeader3.Name = "GroupHeader3"
    Me.GroupHeader3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.GroupHeader3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    '
    'Text22
    '
    Me.Text22 = New Stimulsoft.Report.Components.StiText
    Me.Text22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, 0.07, 4.06, 0.17)
    Me.Text22.Name = "Text22"
    AddHandler Text22.GetValue, AddressOf Me.Text22__GetValue
    Me.Text22.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
    Me.Text22.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text22.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.WhiteSmoke)
    Me.Text22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.Text22.Guid = Nothing
    Me.Text22.Interaction = Nothing
    Me.Text22.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text22.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text22.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)

    Me.GroupHeader3.Guid = Nothing
    Me.GroupHeader3.Interaction = Nothing
    '
    'Data1
    '
    Me.Data1 = New Stimulsoft.Report.Components.StiDataBand
    Me.Data1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 2.53, 8.07, 0.2)
    Me.Data1.DataSourceName = "wtbl"
    Me.Data1.Name = "Data1"
    Me.Data1.Sort = New String() {"ASC", "NUME"}
    AddHandler Data1.GetFilter, AddressOf Me.Data1__GetFilter
    Me.Data1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Data1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Data1.BusinessObjectGuid = Nothing
    '
    'Text8
    '
    Me.Text8 = New Stimulsoft.Report.Components.StiText
    Me.Text8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.75, 0, 0.3, 0.2)
    Me.Text8.Name = "Text8"
    AddHandler Text8.GetValue, AddressOf Me.Text8__GetValue
    Me.Text8.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
    Me.Text8.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text8.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text8.Font = New System.Drawing.Font("Arial", 8.0!)
    Me.Text8.Guid = Nothing
    Me.Text8.Interaction = Nothing
    Me.Text8.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text8.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text8.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    '
    'Text1
    '
    Me.Text1 = New Stimulsoft.Report.Components.StiText
    Me.Text1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.09, 0, 3.15, 0.2)
    Me.Text1.Name = "Text1"
    AddHandler Text1.GetValue, AddressOf Me.Text1__GetValue
    Me.Text1.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
    Me.Text1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
    Me.Text1.Guid = Nothing
    Me.Text1.Interaction = Nothing
    Me.Text1.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text1.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text1.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    '
    'Text13
    '
    Me.Text13 = New Stimulsoft.Report.Components.StiText
    Me.Text13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.92, -0.02, 0.58, 0.2)
    Me.Text13.Guid = "ad2bcb70803a4e588e55ac62e68a8fb4"
    Me.Text13.Name = "Text13"
    AddHandler Text13.GetValue, AddressOf Me.Text13__GetValue
    Me.Text13.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
    Me.Text13.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text13.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.Text13.Interaction = Nothing
    Me.Text13.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text13.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text13.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiDateFormatService("d", " ")
    Me.Text13.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    '
    'Text14
    '
    Me.Text14 = New Stimulsoft.Report.Components.StiText
    Me.Text14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.61, -0.01, 0.57, 0.2)
    AddHandler Text14.BeforePrint, AddressOf Me.Text14_Conditions
    Me.Text14.Guid = "f4ef244f00f24ed9b840141c43e22b33"
    Me.Text14.Name = "Text14"
    AddHandler Text14.GetValue, AddressOf Me.Text14__GetValue
    Me.Text14.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
    Me.Text14.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text14.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.Text14.Interaction = Nothing
    Me.Text14.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text14.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text14.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiDateFormatService("d", " ")
    Me.Text14.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    '
    'Text2
    '
    Me.Text2 = New Stimulsoft.Report.Components.StiText
    Me.Text2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.04, -0.01, 0.85, 0.2)
    Me.Text2.Guid = "c9e7d63f140148c7b9c9cc35ada2f457"
    Me.Text2.Name = "Text2"
    AddHandler Text2.GetValue, AddressOf Me.Text2__GetValue
    Me.Text2.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
    Me.Text2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.Text2.Interaction = Nothing
    Me.Text2.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text2.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text2.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    '
    'Text6
    '
    Me.Text6 = New Stimulsoft.Report.Components.StiText
    Me.Text6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.25, -0.01, 0.77, 0.2)
    Me.Text6.Guid = "b63be063aabd417eb27eef1c2b34c349"
    Me.Text6.Name = "Text6"
    AddHandler Text6.GetValue, AddressOf Me.Text6__GetValue
    Me.Text6.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
    Me.Text6.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text6.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.Text6.Interaction = Nothing
    Me.Text6.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text6.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text6.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    '
    'Text11
    '
    Me.Text11 = New Stimulsoft.Report.Components.StiText
    Me.Text11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.48, 0, 0.16, 0.2)
    AddHandler Text11.BeforePrint, AddressOf Me.Text11_Conditions
    Me.Text11.Guid = "8d76fd2e723047bfa327304fcfd7794f"
    Me.Text11.Name = "Text11"
    AddHandler Text11.GetValue, AddressOf Me.Text11__GetValue
    Me.Text11.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
    Me.Text11.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text11.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.Text11.Interaction = Nothing
    Me.Text11.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text11.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text11.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiDateFormatService("d", " ")
    Me.Text11.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)

    Me.Data1.DataRelationName = Nothing
    Me.Data1.Guid = Nothing
    Me.Data1.Interaction = Nothing
    Me.Data1.MasterComponent = Nothing
    '
    'GroupFooter1
    '
    Me.GroupFooter1 = New Stimulsoft.Report.Components.StiGroupFooterBand
    Me.GroupFooter1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 3.03, 8.07, 0.07)
    Me.GroupFooter1.Name = "GroupFooter1"
    Me.GroupFooter1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.GroupFooter1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.White)
    Me.GroupFooter1.Guid = Nothing
    Me.GroupFooter1.Interaction = Nothing
    '
    'Rectangle1
    '
    Me.Rectangle1 = New Stimulsoft.Report.Components.StiRectanglePrimitive
    Me.Rectangle1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.13, 1.26, 7.13, 0.41)
    Me.Rectangle1.Color = System.Drawing.Color.Black
    Me.Rectangle1.Guid = "6550361ca6ea421a9fcd85417bd59bfa"
    Me.Rectangle1.Name = "Rectangle1"
    Me.Rectangle1.Interaction = Nothing
    '
    'VerticalLine2
    '
    Me.VerticalLine2 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Me.VerticalLine2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.48, 1.26, 0.01, 0.41)
    Me.VerticalLine2.Color = System.Drawing.Color.Black
    Me.VerticalLine2.Guid = "c0d69983bfcc4ec9b6b09f4857bbbc00"
    Me.VerticalLine2.Name = "VerticalLine2"
    Me.VerticalLine2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
    Me.VerticalLine2.Interaction = Nothing
    Me.VerticalLine2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
    '
    'VerticalLine3
    '
    Me.VerticalLine3 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Me.VerticalLine3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.9, 1.26, 0.01, 0.41)
    Me.VerticalLine3.Color = System.Drawing.Color.Black
    Me.VerticalLine3.Guid = "41679477599b4903b65bb60d68a12147"
    Me.VerticalLine3.Name = "VerticalLine3"
    Me.VerticalLine3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
    Me.VerticalLine3.Interaction = Nothing
    Me.VerticalLine3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
    '
    'VerticalLine5
    '
    Me.VerticalLine5 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Me.VerticalLine5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.23, 1.26, 0.01, 0.41)
    Me.VerticalLine5.Color = System.Drawing.Color.Black
    Me.VerticalLine5.Guid = "5f6284078b3445adacfc455d4862e115"
    Me.VerticalLine5.Name = "VerticalLine5"
    Me.VerticalLine5.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
    Me.VerticalLine5.Interaction = Nothing
    Me.VerticalLine5.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
    '
    'VerticalLine6
    '
    Me.VerticalLine6 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Me.VerticalLine6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.04, 1.26, 0.01, 0.41)
    Me.VerticalLine6.Color = System.Drawing.Color.Black
    Me.VerticalLine6.Guid = "00b31b1ceaeb41c0ac89aaae0f071e26"
    Me.VerticalLine6.Name = "VerticalLine6"
    Me.VerticalLine6.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
    Me.VerticalLine6.Interaction = Nothing
    Me.VerticalLine6.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)

    Me.Page1.ExcelSheetValue = Nothing
    Me.Page1.Interaction = Nothing
    Me.Page1.Margins = New Stimulsoft.Report.Components.StiMargins(0.1, 0.1, 0, 0.1)
    '
    'Page1_Watermark
    '
    Me.Page1_Watermark = New Stimulsoft.Report.Components.StiWatermark
    Me.Page1_Watermark.Font = New System.Drawing.Font("Arial", 100.0!)
    Me.Page1_Watermark.Image = Nothing
    Me.Page1_Watermark.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer)))
    '
    'Coasigurati_PrinterSettings
    '
    Me.Coasigurati_PrinterSettings = New Stimulsoft.Report.Print.StiPrinterSettings
    Me.PrinterSettings = Me.Coasigurati_PrinterSettings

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
    Me.PageFooter1.Page = Me.Page1
    Me.PageFooter1.Parent = Me.Page1
    Me.Text44.Page = Me.Page1
    Me.Text44.Parent = Me.PageFooter1
    Me.Text10.Page = Me.Page1
    Me.Text10.Parent = Me.PageFooter1
    Me.PageHeader1.Page = Me.Page1
    Me.PageHeader1.Parent = Me.Page1
    Me.Text4.Page = Me.Page1
    Me.Text4.Parent = Me.PageHeader1
    Me.Text5.Page = Me.Page1
    Me.Text5.Parent = Me.PageHeader1
    Me.Text12.Page = Me.Page1
    Me.Text12.Parent = Me.PageHeader1
    Me.Text16.Page = Me.Page1
    Me.Text16.Parent = Me.PageHeader1
    Me.Text17.Page = Me.Page1
    Me.Text17.Parent = Me.PageHeader1
    Me.Text18.Page = Me.Page1
    Me.Text18.Parent = Me.PageHeader1
    Me.EndPointPrimitive1.Page = Me.Page1
    Me.EndPointPrimitive1.Parent = Me.PageHeader1
    Me.StartPointPrimitive3.Page = Me.Page1
    Me.StartPointPrimitive3.Parent = Me.PageHeader1
    Me.EndPointPrimitive3.Page = Me.Page1
    Me.EndPointPrimitive3.Parent = Me.PageHeader1
    Me.StartPointPrimitive4.Page = Me.Page1
    Me.StartPointPrimitive4.Parent = Me.PageHeader1
    Me.EndPointPrimitive4.Page = Me.Page1
    Me.EndPointPrimitive4.Parent = Me.PageHeader1
    Me.StartPointPrimitive6.Page = Me.Page1
    Me.StartPointPrimitive6.Parent = Me.PageHeader1
    Me.EndPointPrimitive6.Page = Me.Page1
    Me.EndPointPrimitive6.Parent = Me.PageHeader1
    Me.EndPointPrimitive7.Page = Me.Page1
    Me.EndPointPrimitive7.Parent = Me.PageHeader1
    Me.StartPointPrimitive1.Page = Me.Page1
    Me.StartPointPrimitive1.Parent = Me.PageHeader1
    Me.StartPointPrimitive7.Page = Me.Page1
    Me.StartPointPrimitive7.Parent = Me.PageHeader1
    Me.Text45.Page = Me.Page1
    Me.Text45.Parent = Me.Page1
    Me.GroupHeader3.Page = Me.Page1
    Me.GroupHeader3.Parent = Me.Page1
    Me.Text22.Page = Me.Page1
    Me.Text22.Parent = Me.GroupHeader3
    Me.Data1.Page = Me.Page1
    Me.Data1.Parent = Me.Page1
    Me.Text8.Page = Me.Page1
    Me.Text8.Parent = Me.Data1
    Me.Text1.Page = Me.Page1
    Me.Text1.Parent = Me.Data1
    Me.Text13.Page = Me.Page1
    Me.Text13.Parent = Me.Data1
    Me.Text14.Page = Me.Page1
    Me.Text14.Parent = Me.Data1
    Me.Text2.Page = Me.Page1
    Me.Text2.Parent = Me.Data1
    Me.Text6.Page = Me.Page1
    Me.Text6.Parent = Me.Data1
    Me.Text11.Page = Me.Page1
    Me.Text11.Parent = Me.Data1
    Me.GroupFooter1.Page = Me.Page1
    Me.GroupFooter1.Parent = Me.Page1
    Me.Rectangle1.Page = Me.Page1
    Me.Rectangle1.Parent = Me.Page1
    Me.VerticalLine2.Page = Me.Page1
    Me.VerticalLine2.Parent = Me.Page1
    Me.VerticalLine3.Page = Me.Page1
    Me.VerticalLine3.Parent = Me.Page1
    Me.VerticalLine5.Page = Me.Page1
    Me.VerticalLine5.Parent = Me.Page1
    Me.VerticalLine6.Page = Me.Page1
    Me.VerticalLine6.Parent = Me.Page1
    AddHandler EndRender, AddressOf Me.CoasiguratiWordsToEnd__EndRender
    Me.ReportTitle1.Components.Clear
    Me.ReportTitle1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text7, Me.Text46, Me.Text47})
    Me.PageFooter1.Components.Clear
    Me.PageFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text44, Me.Text10})
    Me.PageHeader1.Components.Clear
    Me.PageHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text4, Me.Text5, Me.Text12, Me.Text16, Me.Text17, Me.Text18, Me.EndPointPrimitive1, Me.StartPointPrimitive3, Me.EndPointPrimitive3, Me.StartPointPrimitive4, Me.EndPointPrimitive4, Me.StartPointPrimitive6, Me.EndPointPrimitive6, Me.EndPointPrimitive7, Me.StartPointPrimitive1, Me.StartPointPrimitive7})
    Me.GroupHeader3.Components.Clear
    Me.GroupHeader3.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text22})
    Me.Data1.Components.Clear
    Me.Data1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text8, Me.Text1, Me.Text13, Me.Text14, Me.Text2, Me.Text6, Me.Text11})
    Me.Page1.Components.Clear
    Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.ReportTitle1, Me.PageFooter1, Me.PageHeader1, Me.Text45, Me.GroupHeader3, Me.Data1, Me.GroupFooter1, Me.Rectangle1, Me.VerticalLine2, Me.VerticalLine3, Me.VerticalLine5, Me.VerticalLine6})
    Me.Pages.Clear
    Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})
    Me.wtbl.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("MARCA", "MARCA", "MARCA", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("NUME", "NUME", "NUME", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_PERS", "ID_PERS", "ID_PERS", GetType(Long)), New Stimulsoft.Report.Dictionary.StiDataColumn("NUMSAL", "NUMSAL", "NUMSAL", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CNP", "CNP", "CNP", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DATA_NAST", "DATA_NAST", "DATA_NAST", GetType(Date)), New Stimulsoft.Report.Dictionary.StiDataColumn("SEX", "SEX", "SEX", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("GRADR", "GRADR", "GRADR", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("D1", "D1", "D1", GetType(Date)), New Stimulsoft.Report.Dictionary.StiDataColumn("D2", "D2", "D2", GetType(Date)), New Stimulsoft.Report.Dictionary.StiDataColumn("ALES", "ALES", "ALES", GetType(Integer))})
    Me.DataSources.Add(Me.wtbl)
  End Sub


#Region "wtbl Business Objects"
  ''' <summary>
  ''' Typed accessors over the current row of "wtbl". Each property converts the raw cell to its
  ''' declared type through ChangeType.
  ''' </summary>
  Public Class wtblDataSource
    Inherits Stimulsoft.Report.Dictionary.StiDataTableSource
#Region "Constructor declaration"
    ''' <summary>
    ''' The name "wtbl" must match Data1.DataSourceName, or the band has no rows to print.
    ''' </summary>
    Public Sub New()
      MyBase.New("wtbl", "wtbl")
    End Sub
#End Region
#Region "Columns"
    ''' <summary>
    ''' Me("MARCA") reads the named cell of the row the band is on. Each property name matches a
    ''' column registered at the end of InitializeComponent, so renaming one side alone breaks the
    ''' lookup.
    ''' </summary>
    Public Overridable ReadOnly Property MARCA() As String
      Get
        Return CType(ChangeType(Me("MARCA"), GetType(String), true), String)
      End Get
    End Property
    Public Overridable ReadOnly Property NUME() As String
      Get
        ' Source of Text1 and of Data1's sort order.
        Return CType(ChangeType(Me("NUME"), GetType(String), true), String)
      End Get
    End Property
    Public Overridable ReadOnly Property ID_PERS() As Long
      Get
        ' Long value that GroupHeader3__GetValue turns into text for the group key; ID_PERS 42
        ' contributes "42".
        Return CType(ChangeType(Me("ID_PERS"), GetType(Long), true), Long)
      End Get
    End Property
    Public Overridable ReadOnly Property NUMSAL() As String
      Get
        ' Used twice: in the group key and in the Text22 caption.
        Return CType(ChangeType(Me("NUMSAL"), GetType(String), true), String)
      End Get
    End Property
    Public Overridable ReadOnly Property CNP() As String
      Get
        Return CType(ChangeType(Me("CNP"), GetType(String), true), String)
      End Get
    End Property
    Public Overridable ReadOnly Property DATA_NAST() As Date
      Get
        Return CType(ChangeType(Me("DATA_NAST"), GetType(Date), true), Date)
      End Get
    End Property
    Public Overridable ReadOnly Property SEX() As String
      Get
        Return CType(ChangeType(Me("SEX"), GetType(String), true), String)
      End Get
    End Property
    Public Overridable ReadOnly Property GRADR() As String
      Get
        Return CType(ChangeType(Me("GRADR"), GetType(String), true), String)
      End Get
    End Property
    Public Overridable ReadOnly Property D1() As Date
      Get
        ' Start date shown by Text13.
        Return CType(ChangeType(Me("D1"), GetType(Date), true), Date)
      End Get
    End Property
    Public Overridable ReadOnly Property D2() As Date
      Get
        ' Read for each row by Text14_Conditions, Text11_Conditions and Text14__GetValue. A row
        ' with D2 in year 2500 disables both the dash and the end-date cell.
        Return CType(ChangeType(Me("D2"), GetType(Date), true), Date)
      End Get
    End Property
    Public Overridable ReadOnly Property ALES() As Integer
      Get
        ' Declared Integer here, yet Data1__GetFilter converts it again to Decimal before
        ' comparing it with 1. A row is printed only when that comparison holds.
        Return CType(ChangeType(Me("ALES"), GetType(Integer), true), Integer)
      End Get
    End Property
#End Region
  End Class
#End Region
End Class
