Imports System.Drawing.Printing
Imports System.ComponentModel
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Print
Imports Stimulsoft.Report.Dictionary
Imports Stimulsoft.Report.Chart
Imports Stimulsoft.Report.Components

''' <summary>
''' One A4 page with a title band, a footer band and a clustered bar chart of product names against
''' FLD_SORT from the "vnz" source.
''' </summary>
Public Class Lista_vanzari
    Inherits Stimulsoft.Report.StiReport

#Region "Fields"
    ''' <summary>
    ''' Every component field is created and linked to its parent in InitializeComponent, so they
    ''' are all Nothing until the constructor has run.
    ''' </summary>
    Public Page1 As Stimulsoft.Report.Components.StiPage
    Public ReportTitle1 As Stimulsoft.Report.Components.StiReportTitleBand
    ''' <summary>
    ''' Text7, Text46 and Text47 sit in ReportTitle1, and each one gets its text from the matching
    ''' GetValue handler below.
    ''' </summary>
    Public Text7 As Stimulsoft.Report.Components.StiText
    Public Text46 As Stimulsoft.Report.Components.StiText
    Public Text47 As Stimulsoft.Report.Components.StiText
    Public PageFooter1 As Stimulsoft.Report.Components.StiPageFooterBand
    ''' <summary>
    ''' Text44 and Text31 sit in PageFooter1, and the source of Text44's text is replaced at
    ''' EndRender.
    ''' </summary>
    Public Text44 As Stimulsoft.Report.Components.StiText
    Public Text31 As Stimulsoft.Report.Components.StiText
    Public Chart1 As Stimulsoft.Report.Chart.StiChart
    Public Chart1_Area As Stimulsoft.Report.Chart.StiClusteredBarArea
    Public Chart1_Legend As Stimulsoft.Report.Chart.StiLegend
    ''' <summary>
    ''' Item11 is the only series of Chart1: one bar per vnz row, labelled by DENUMIRE and sized by
    ''' FLD_SORT.
    ''' </summary>
    Public Item11 As Stimulsoft.Report.Chart.StiClusteredBarSeries
    Public Item11_SeriesLabels As Stimulsoft.Report.Chart.StiCenterAxisLabels
    ''' <summary>
    ''' Chart1_SeriesLabels gets the same colours, font, marker size and separator as
    ''' Item11_SeriesLabels.
    ''' </summary>
    Public Chart1_SeriesLabels As Stimulsoft.Report.Chart.StiCenterAxisLabels
    Public Page1_Watermark As Stimulsoft.Report.Components.StiWatermark
    Public Lista_vanzari_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings
    ''' <summary>
    ''' vnz is created in InitializeComponent with eleven typed columns and added to DataSources,
    ''' and Chart1_BeforePrint reads its Count to size the chart.
    ''' </summary>
    Public vnz As vnzDataSource
#End Region

    ''' <summary>
    ''' All layout, data source and handler wiring happens in InitializeComponent, which the
    ''' constructor runs once.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ' Text7
    Public Sub Text7__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The heading joins three variables set by the caller; with wTipLista "A", var_d1 "B" and
        ' var_d2 "C" it gives "Top vanzari A perioada  B - C", keeping the double space after
        ' perioada.
        e.Value = "Top vanzari " + Me.ToString(sender, wTipLista, True) + " perioada  " + Me.ToString(sender, var_d1, True) + " - " + Me.ToString(sender, var_d2, True)
    End Sub
    ' Text46
    Public Sub Text46__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, var_densoc, True)
    End Sub
    ' Text47
    Public Sub Text47__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' When var_cf stays at its empty default, only the label "Cod fiscal : " is printed.
        e.Value = "Cod fiscal : " + Me.ToString(sender, var_cf, True)
    End Sub
    ' Text44
    Public Sub Text44__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The "#%#" marker with StoreToPrinted keeps this text on the rendered page so it can be
        ' evaluated again after rendering, once TotalPageCount is known.
        e.Value = "#%#pagina {PageNumber} din {TotalPageCount}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Only meaningful at EndRender; during rendering TotalPageCount is not yet final.
    ''' </summary>
    Function Text44_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        ' Assigning to the function name sets the return value, so on page 2 of a 3-page result
        ' this returns "pagina 2 din 3".
        Text44_GetValue_End = "pagina " + Me.ToString(sender, PageNumber, True) + " din " + Me.ToString(sender, TotalPageCount, True)
    End Function
    ' Text31
    Public Sub Text31__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The footer text is the same on every page, and the value ends with a line break.
        e.Value = "(c) Contoso S.R.L.   www.contoso.example" + ControlChars.NewLine
    End Sub
    ' Item11
    Public Sub Item11__GetTitle(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetTitleEventArgs)
        ' The legend is hidden, so this title does not appear on the printed chart.
        e.Value = "Series 1"
    End Sub
    ' Chart1
    Public Sub Chart1_BeforePrint(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Height is in inches (the report unit). Fewer than 10 products get a fixed 5 in;
        ' otherwise 0.35 in per product, so 20 products give 7 in. The page has unlimited height,
        ' so a tall chart extends the page.
        Me.Chart1.Height = Me.IIf(Me.vnz.Count < 10, 5, Me.vnz.Count * 0.35)
    End Sub
    ''' <summary>
    ''' This handler is attached to EndRender near the end of InitializeComponent, so during
    ''' rendering the footer value comes from Text44__GetValue until this swap.
    ''' </summary>
    Sub Lista_vanzariWordsToEnd__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Runs after all pages exist and switches the footer to the function below, so each page
        ' shows its number out of the final total.
        Me.Text44.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text44_GetValue_End))
    End Sub

    ''' <summary>
    ''' These fields are the dictionary variables; the caller sets them before rendering, and the
    ''' header text reads wTipLista, var_d1, var_d2, var_densoc and var_cf.
    ''' </summary>
    Public wTipLista As String

    ''' <summary>
    ''' var_lunaRO defaults to the two-character string '' in both this field and its dictionary
    ''' entry, while the other variables default to an empty string.
    ''' </summary>
    Public var_lunaRO As String
    Public var_an As String
    Public var_cf As String
    Public var_densoc As String
    Public var_d1 As String
    Public var_d2 As String

    Private Sub InitializeComponent()
        Me.vnz = New Lista_vanzari.vnzDataSource

        '
        'Category
        '
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "", "", "", GetType(String), "", True, False, False))
        'var_lunaRO
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_lunaRO", "var_lunaRO", "", GetType(String), "''", False, False, False))
        'var_an
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_an", "var_an", "", GetType(String), "", False, False, False))
        'var_cf
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_cf", "var_cf", "", GetType(String), "", False, False, False))
        'var_densoc
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_densoc", "var_densoc", "", GetType(String), "", False, False, False))
        'var_d1
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_d1", "var_d1", "", GetType(String), "", False, False, False))
        'var_d2
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_d2", "var_d2", "", GetType(String), "", False, False, False))
        'wTipLista
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "wTipLista", "wTipLista", "", GetType(String), "", False, False, False))

        Me.NeedsCompiling = False
        Me.var_lunaRO = "''"
        Me.var_an = ""
        Me.var_cf = ""
        Me.var_densoc = ""
        Me.var_d1 = ""
        Me.var_d2 = ""
        Me.wTipLista = ""
        Me.EngineVersion = Stimulsoft.Report.Engine.StiEngineVersion.EngineV2
        Me.PreviewSettings = 30277727
        Me.ReferencedAssemblies = New String() {"System.Dll", "System.Drawing.Dll", "System.Windows.Forms.Dll", "System.Data.Dll", "System.Xml.Dll", "Stimulsoft.Controls.Dll", "Stimulsoft.Base.Dll", "Stimulsoft.Report.Dll"}
        Me.ReportAlias = "ListaVanzari"
        Me.ReportChanged = New DateTime(2018, 4, 11, 11, 30, 58, 905)
        Me.ReportCreated = New DateTime(2008, 12, 19, 13, 2, 38, 0)
        Me.ReportFile = "D:\b_teh\gestiune_app\reports\lvnzChart.mrt"
        Me.ReportGuid = "620da8944fef49f4984933687b171286"
        Me.ReportName = "Lista vanzari"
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
        Me.Page1.TitleBeforeHeader = True
        Me.Page1.UnlimitedHeight = True
        Me.Page1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 2, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Page1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'ReportTitle1
        '
        Me.ReportTitle1 = New Stimulsoft.Report.Components.StiReportTitleBand
        Me.ReportTitle1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0.15, 8.07, 0.5)
        Me.ReportTitle1.Name = "ReportTitle1"
        Me.ReportTitle1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.ReportTitle1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text7
        '
        Me.Text7 = New Stimulsoft.Report.Components.StiText
        Me.Text7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.47, 0.22, 3.9, 0.2)
        Me.Text7.Name = "Text7"
        AddHandler Me.Text7.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text7__GetValue)
        Me.Text7.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text7.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text7.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text7.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Text7.Guid = Nothing
        Me.Text7.Interaction = Nothing
        Me.Text7.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text7.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text7.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text46
        '
        Me.Text46 = New Stimulsoft.Report.Components.StiText
        Me.Text46.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.05, 0.05, 4.04, 0.21)
        Me.Text46.Name = "Text46"
        AddHandler Me.Text46.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text46__GetValue)
        Me.Text46.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text46.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text46.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text46.Guid = Nothing
        Me.Text46.Interaction = Nothing
        Me.Text46.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text46.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text46.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text47
        '
        Me.Text47 = New Stimulsoft.Report.Components.StiText
        Me.Text47.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.05, 0.25, 2.34, 0.2)
        Me.Text47.Name = "Text47"
        AddHandler Me.Text47.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text47__GetValue)
        Me.Text47.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text47.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text47.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text47.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text47.Guid = Nothing
        Me.Text47.Interaction = Nothing
        Me.Text47.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text47.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text47.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.ReportTitle1.Guid = Nothing
        Me.ReportTitle1.Interaction = Nothing
        '
        'PageFooter1
        '
        Me.PageFooter1 = New Stimulsoft.Report.Components.StiPageFooterBand
        Me.PageFooter1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 11.25, 8.07, 0.34)
        Me.PageFooter1.Name = "PageFooter1"
        Me.PageFooter1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.PageFooter1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text44
        '
        Me.Text44 = New Stimulsoft.Report.Components.StiText
        Me.Text44.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.07, 0.07, 2.05, 0.2)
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
        'Text31
        '
        Me.Text31 = New Stimulsoft.Report.Components.StiText
        Me.Text31.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.57, 0.07, 2, 0.15)
        Me.Text31.Guid = "f94ee4d0b7b840b690bb43b423fa1c8a"
        Me.Text31.Name = "Text31"
        AddHandler Me.Text31.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text31__GetValue)
        Me.Text31.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text31.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text31.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text31.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Text31.Interaction = Nothing
        Me.Text31.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text31.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text31.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.PageFooter1.Guid = Nothing
        Me.PageFooter1.Interaction = Nothing
        '
        'Chart1
        '
        Me.Chart1 = New Stimulsoft.Report.Chart.StiChart
        Me.Chart1.AllowApplyStyle = True
        Me.Chart1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.19, 0.74, 7.17, 1)
        Me.Chart1.CustomStyleName = ""
        Me.Chart1.Guid = "c431e2b6cd5c4e008ed49dc2fb335bef"
        Me.Chart1.Name = "Chart1"
        Me.Chart1.Sort = New String(-1) {}
        '
        'Chart1_Area
        '
        Me.Chart1_Area = New Stimulsoft.Report.Chart.StiClusteredBarArea
        Me.Chart1_Area.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.Chart1_Area.Brush = New Stimulsoft.Base.Drawing.StiGradientBrush(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(219, Byte), Integer)), 90)
        Me.Chart1_Area.GridLinesHor = New Stimulsoft.Report.Chart.StiGridLinesHor(System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(29, Byte), Integer)), Stimulsoft.Base.Drawing.StiPenStyle.Dot, True, System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(29, Byte), Integer)), Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 0)
        Me.Chart1_Area.GridLinesHorRight = New Stimulsoft.Report.Chart.StiGridLinesHor(System.Drawing.Color.Silver, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, System.Drawing.Color.Gainsboro, Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 0)
        Me.Chart1_Area.GridLinesVert = New Stimulsoft.Report.Chart.StiGridLinesVert(System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(29, Byte), Integer)), Stimulsoft.Base.Drawing.StiPenStyle.Dot, True, System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(29, Byte), Integer)), Stimulsoft.Base.Drawing.StiPenStyle.Dot, False, 0)
        Me.Chart1_Area.InterlacingHor = New Stimulsoft.Report.Chart.StiInterlacingHor(New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(79, Byte), Integer))), True)
        Me.Chart1_Area.InterlacingVert = New Stimulsoft.Report.Chart.StiInterlacingVert(New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(79, Byte), Integer))), True)
        Me.Chart1_Area.XAxis = New Stimulsoft.Report.Chart.StiXBottomAxis(New Stimulsoft.Report.Chart.StiAxisLabels("", "", "", 0, New System.Drawing.Font("Tahoma", 8.0!), True, Stimulsoft.Report.Chart.StiLabelsPlacement.OneLine, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(29, Byte), Integer)), 0, Stimulsoft.Report.Chart.StiMarkerAlignment.Center), New Stimulsoft.Report.Chart.StiAxisRange(True, 0, 0), New Stimulsoft.Report.Chart.StiAxisTitle(New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold), "", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(29, Byte), Integer)), True, System.Drawing.StringAlignment.Center), New Stimulsoft.Report.Chart.StiAxisTicks(True, 5, False, 2, 4, 0, 5), Stimulsoft.Report.Chart.StiArrowStyle.None, Stimulsoft.Base.Drawing.StiPenStyle.Solid, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(29, Byte), Integer)), 1, True, 0, True, Stimulsoft.Report.Chart.StiShowXAxis.Both, False, Stimulsoft.Report.Chart.StiLegendDirection.LeftToRight)
        Me.Chart1_Area.XTopAxis = New Stimulsoft.Report.Chart.StiXTopAxis(New Stimulsoft.Report.Chart.StiAxisLabels("", "", "", 0, New System.Drawing.Font("Tahoma", 8.0!), True, Stimulsoft.Report.Chart.StiLabelsPlacement.OneLine, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(29, Byte), Integer)), 0, Stimulsoft.Report.Chart.StiMarkerAlignment.Center), New Stimulsoft.Report.Chart.StiAxisRange(True, 0, 0), New Stimulsoft.Report.Chart.StiAxisTitle(New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold), "", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(29, Byte), Integer)), True, System.Drawing.StringAlignment.Center), New Stimulsoft.Report.Chart.StiAxisTicks(True, 5, False, 2, 4, 0, 5), Stimulsoft.Report.Chart.StiArrowStyle.None, Stimulsoft.Base.Drawing.StiPenStyle.Solid, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(29, Byte), Integer)), 1, False, 0, True, False, Stimulsoft.Report.Chart.StiLegendDirection.LeftToRight)
        Me.Chart1_Area.YAxis = New Stimulsoft.Report.Chart.StiYLeftAxis(New Stimulsoft.Report.Chart.StiAxisLabels("", "", "", 0, New System.Drawing.Font("Tahoma", 8.0!), True, Stimulsoft.Report.Chart.StiLabelsPlacement.OneLine, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(29, Byte), Integer)), 0, Stimulsoft.Report.Chart.StiMarkerAlignment.Center), New Stimulsoft.Report.Chart.StiAxisRange(True, 0, 0), New Stimulsoft.Report.Chart.StiAxisTitle(New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold), "", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(29, Byte), Integer)), True, System.Drawing.StringAlignment.Center), New Stimulsoft.Report.Chart.StiAxisTicks(True, 5, False, 2, 4, 0, 5), Stimulsoft.Report.Chart.StiArrowStyle.None, Stimulsoft.Base.Drawing.StiPenStyle.Solid, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(29, Byte), Integer)), 1, True, 0, True, Stimulsoft.Report.Chart.StiShowYAxis.Both, Stimulsoft.Report.Chart.StiLegendDirection.BottomToTop)
        Me.Chart1_Area.YRightAxis = New Stimulsoft.Report.Chart.StiYRightAxis(New Stimulsoft.Report.Chart.StiAxisLabels("", "", "", 0, New System.Drawing.Font("Tahoma", 8.0!), True, Stimulsoft.Report.Chart.StiLabelsPlacement.OneLine, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(29, Byte), Integer)), 0, Stimulsoft.Report.Chart.StiMarkerAlignment.Center), New Stimulsoft.Report.Chart.StiAxisRange(True, 0, 0), New Stimulsoft.Report.Chart.StiAxisTitle(New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold), "", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(29, Byte), Integer)), True, System.Drawing.StringAlignment.Center), New Stimulsoft.Report.Chart.StiAxisTicks(True, 5, False, 2, 4, 0, 5), Stimulsoft.Report.Chart.StiArrowStyle.None, Stimulsoft.Base.Drawing.StiPenStyle.Solid, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(29, Byte), Integer)), 1, False, 0, True, Stimulsoft.Report.Chart.StiLegendDirection.TopToBottom)
        Me.Chart1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Chart1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)))
        Me.Chart1.Interaction = Nothing
        '
        'Chart1_Legend
        '
        Me.Chart1_Legend = New Stimulsoft.Report.Chart.StiLegend
        Me.Chart1_Legend.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.Chart1_Legend.LabelsColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.Chart1_Legend.MarkerSize = New System.Drawing.Size(10, 10)
        Me.Chart1_Legend.TitleColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.Chart1_Legend.Visible = False
        Me.Chart1_Legend.Brush = New Stimulsoft.Base.Drawing.StiGradientBrush(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(199, Byte), Integer)), 90)
        Me.Chart1_Legend.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Chart1_Legend.TitleFont = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Chart1.MasterComponent = Nothing
        '
        'Item11
        '
        Me.Item11 = New Stimulsoft.Report.Chart.StiClusteredBarSeries
        Me.Item11.ArgumentDataColumn = "vnz.DENUMIRE"
        Me.Item11.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Item11.SortBy = Stimulsoft.Report.Chart.StiSeriesSortType.None
        AddHandler Me.Item11.GetTitle, New Stimulsoft.Report.Events.StiGetTitleEventHandler(AddressOf Me.Item11__GetTitle)
        Me.Item11.ValueDataColumn = "vnz.FLD_SORT"
        Me.Item11.Width = 0.4!
        Me.Item11.Brush = New Stimulsoft.Base.Drawing.StiGlareBrush(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(67, Byte), Integer), CType(CType(3, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(53, Byte), Integer)), 90, 0.5!, 1.0!)
        '
        'Item11_SeriesLabels
        '
        Me.Item11_SeriesLabels = New Stimulsoft.Report.Chart.StiCenterAxisLabels
        Me.Item11_SeriesLabels.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.Item11_SeriesLabels.LabelColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.Item11_SeriesLabels.MarkerSize = New System.Drawing.Size(8, 6)
        Me.Item11_SeriesLabels.PreventIntersection = True
        Me.Item11_SeriesLabels.ValueTypeSeparator = "-"
        Me.Item11_SeriesLabels.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Wheat)
        Me.Item11_SeriesLabels.Font = New System.Drawing.Font("Arial", 7.0!)
        '
        'Chart1_SeriesLabels
        '
        Me.Chart1_SeriesLabels = New Stimulsoft.Report.Chart.StiCenterAxisLabels
        Me.Chart1_SeriesLabels.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.Chart1_SeriesLabels.LabelColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.Chart1_SeriesLabels.MarkerSize = New System.Drawing.Size(8, 6)
        Me.Chart1_SeriesLabels.PreventIntersection = True
        Me.Chart1_SeriesLabels.ValueTypeSeparator = "-"
        Me.Chart1_SeriesLabels.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Wheat)
        Me.Chart1_SeriesLabels.Font = New System.Drawing.Font("Arial", 7.0!)
        '
        'Chart1
        '
        Me.Chart1.Style = New Stimulsoft.Report.Chart.StiStyle01
        Me.Chart1.Title = New Stimulsoft.Report.Chart.StiChartTitle(New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold), "", New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(29, Byte), Integer))), True, System.Drawing.StringAlignment.Center, Stimulsoft.Report.Chart.StiChartTitleDock.Top, 2, False)
        AddHandler Me.Chart1.BeforePrint, New System.EventHandler(AddressOf Me.Chart1_BeforePrint)
        Me.Page1.ExcelSheetValue = Nothing
        Me.Page1.Interaction = Nothing
        Me.Page1.Margins = New Stimulsoft.Report.Components.StiMargins(0.1, 0.1, 0, 0.1)
        '
        'Page1_Watermark
        '
        Me.Page1_Watermark = New Stimulsoft.Report.Components.StiWatermark
        Me.Page1_Watermark.Font = New System.Drawing.Font("Arial", 100.0!)
        Me.Page1_Watermark.Image = Nothing
        Me.Page1_Watermark.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer)))
        Lista_vanzari_PrinterSettings = New Stimulsoft.Report.Print.StiPrinterSettings
        Me.PrinterSettings = Lista_vanzari_PrinterSettings
        Me.Page1.Report = Me
        Me.Page1.Watermark = Page1_Watermark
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
        Me.Text31.Page = Me.Page1
        Me.Text31.Parent = Me.PageFooter1
        Me.Chart1.Area = Me.Chart1_Area
        Me.Chart1.Legend = Me.Chart1_Legend
        Me.Chart1.Page = Me.Page1
        Me.Chart1.Parent = Me.Page1
        Me.Chart1.SeriesLabels = Me.Chart1_SeriesLabels
        Me.Chart1_Area.Chart = Me.Chart1
        Me.Chart1_Legend.Chart = Me.Chart1
        Me.Item11.Chart = Me.Chart1
        Me.Item11.SeriesLabels = Me.Item11_SeriesLabels
        Me.Item11_SeriesLabels.Chart = Me.Chart1
        Me.Chart1_SeriesLabels.Chart = Me.Chart1
        AddHandler Me.EndRender, New System.EventHandler(AddressOf Me.Lista_vanzariWordsToEnd__EndRender)
        Me.ReportTitle1.Components.Clear()
        Me.ReportTitle1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text7, Me.Text46, Me.Text47})
        Me.PageFooter1.Components.Clear()
        Me.PageFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text44, Me.Text31})
        Me.Chart1.Series.Clear()
        Me.Chart1.Series.AddRange(New Stimulsoft.Report.Chart.StiSeries() {Me.Item11})
        Me.Page1.Components.Clear()
        Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.ReportTitle1, Me.PageFooter1, Me.Chart1})
        Me.Pages.Clear()
        Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})
        Me.vnz.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("CANTITATE", "CANTITATE", "CANTITATE", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("DENUMIRE", "DENUMIRE", "DENUMIRE", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_PROD", "ID_PROD", "ID_PROD", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CONT_PROD", "CONT_PROD", "CONT_PROD", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DEN_GEST", "DEN_GEST", "DEN_GEST", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("UM", "UM", "UM", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("NR_DOC", "NR_DOC", "NR_DOC", GetType(Long)), New Stimulsoft.Report.Dictionary.StiDataColumn("DATA", "DATA", "DATA", GetType(DateTime)), New Stimulsoft.Report.Dictionary.StiDataColumn("VALVNZ", "VALVNZ", "VALVNZ", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("NR_BON", "NR_BON", "NR_BON", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("FLD_SORT", "FLD_SORT", "FLD_SORT", GetType(Decimal))})
        Me.DataSources.Add(Me.vnz)
    End Sub
    ''' <summary>
    ''' Typed row access to the "vnz" table. The name given to the base constructor must match the
    ''' "vnz." prefix in the chart's data columns.
    ''' </summary>
    Public Class vnzDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        Public Sub New()
            MyBase.New("vnz", "vnz")
        End Sub

        ''' <summary>
        ''' Each property reads the named column of the current row through Me(...) and converts it
        ''' with StiReport.ChangeType to the declared type, so the column name strings must match
        ''' the list added in InitializeComponent.
        ''' </summary>
        Public Overridable ReadOnly Property CANTITATE() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("CANTITATE"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        ''' <summary>
        ''' DENUMIRE supplies the bar labels, because Chart1 binds it as the argument column through
        ''' the string "vnz.DENUMIRE".
        ''' </summary>
        Public Overridable ReadOnly Property DENUMIRE() As String
            Get
                Return CType(StiReport.ChangeType(Me("DENUMIRE"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property ID_PROD() As String
            Get
                Return CType(StiReport.ChangeType(Me("ID_PROD"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property CONT_PROD() As String
            Get
                Return CType(StiReport.ChangeType(Me("CONT_PROD"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property DEN_GEST() As String
            Get
                Return CType(StiReport.ChangeType(Me("DEN_GEST"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property UM() As String
            Get
                Return CType(StiReport.ChangeType(Me("UM"), GetType(String), True), String)
            End Get
        End Property
        ''' <summary>
        ''' NR_DOC is Long while NR_BON is Integer, matching the types given to those columns in
        ''' InitializeComponent.
        ''' </summary>
        Public Overridable ReadOnly Property NR_DOC() As Long
            Get
                Return CType(StiReport.ChangeType(Me("NR_DOC"), GetType(Long), True), Long)
            End Get
        End Property
        Public Overridable ReadOnly Property DATA() As DateTime
            Get
                Return CType(StiReport.ChangeType(Me("DATA"), GetType(DateTime), True), DateTime)
            End Get
        End Property
        Public Overridable ReadOnly Property VALVNZ() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("VALVNZ"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property NR_BON() As Integer
            Get
                Return CType(StiReport.ChangeType(Me("NR_BON"), GetType(Integer), True), Integer)
            End Get
        End Property
        ''' <summary>
        ''' FLD_SORT sets the plotted bar length; the chart binds it by the string "vnz.FLD_SORT",
        ''' so renaming this property alone does not change what the chart reads.
        ''' </summary>
        Public Overridable ReadOnly Property FLD_SORT() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("FLD_SORT"), GetType(Decimal), True), Decimal)
            End Get
        End Property
    End Class
End Class
