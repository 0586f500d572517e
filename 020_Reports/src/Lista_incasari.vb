Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Dictionary
Imports Stimulsoft.Report.Events

''' <summary>
''' Renders a takings list from the "vnz" table: one numbered row per record with its date and eight
''' amount columns, then a grand-total line and a page-numbered footer. InitializeComponent,
''' continued by InitializeComponent2, builds the page and bands, hooks every text's GetValue
''' handler, registers the columns and adds vnz to DataSources. During rendering, title texts read
''' the public caller fields, row texts read the current vnz record, and Data1__Rendering feeds
''' eight decimal sums. Summary and footer texts print "#%#" placeholders that their _End functions
''' overwrite after Data1, or the whole report, finishes.
''' </summary>
Public Class Lista_incasari
    Inherits Stimulsoft.Report.StiReport


    ''' <summary>
    ''' All layout and event wiring is built inside InitializeComponent, which also assigns the
    ''' defaults of the title fields, so a caller's values must be set after construction or they
    ''' are overwritten.
    ''' </summary>
    Public Sub New()
        Me.InitializeComponent()
    End Sub

    ''' <summary>
    ''' The caller sets these public fields before rendering. They are read at render time by the
    ''' title and header GetValue handlers, and their defaults are assigned in InitializeComponent.
    ''' </summary>
    Public var_lunaRO As String, var_an As String, var_cf As String, var_densoc As String
    ''' <summary>
    ''' pTitlu is appended to the fixed title prefix in Text7, while pPL is printed on its own in
    ''' Text17, just below the title line.
    ''' </summary>
    Public pTitlu As String, pPL As String
    ''' <summary>
    ''' Page1 is the only page added to Pages, so every band and text below is laid out on this
    ''' single A4 template.
    ''' </summary>
    Public Page1 As StiPage
    ''' <summary>
    ''' Page1.TitleBeforeHeader is True, so this title band prints above PageHeader1 on the first
    ''' page.
    ''' </summary>
    Public ReportTitle1 As StiReportTitleBand
    Public Text7 As StiText
    Public Text46 As StiText
    Public Text47 As StiText
    Public Text17 As StiText
    Public Text43 As StiText
    ''' <summary>
    ''' Holds the page-number text, which is completed late, and a fixed two-line notice text.
    ''' </summary>
    Public PageFooter1 As StiPageFooterBand
    Public Text44 As StiText
    Public Text31 As StiText
    ''' <summary>
    ''' Holds the column captions and the start and end point primitives that anchor the header's
    ''' rectangle and vertical lines to this band.
    ''' </summary>
    Public PageHeader1 As StiPageHeaderBand
    Public Text3 As StiText
    Public Text4 As StiText
    Public Text18 As StiText
    Public Text20 As StiText
    Public Text28 As StiText
    Public Text33 As StiText
    Public Text6 As StiText
    Public Text10 As StiText
    Public Text19 As StiText
    Public Text23 As StiText
    ''' <summary>
    ''' Each point primitive's ReferenceToGuid equals the Guid of one page-level primitive.
    ''' EndPointPrimitive1 and StartPointPrimitive1 both point at Rectangle1, and each other
    ''' numbered pair points at one vertical line.
    ''' </summary>
    Public EndPointPrimitive1 As StiEndPointPrimitive
    Public StartPointPrimitive2 As StiStartPointPrimitive
    Public EndPointPrimitive2 As StiEndPointPrimitive
    Public StartPointPrimitive3 As StiStartPointPrimitive
    Public EndPointPrimitive3 As StiEndPointPrimitive
    Public StartPointPrimitive4 As StiStartPointPrimitive
    Public EndPointPrimitive4 As StiEndPointPrimitive
    Public StartPointPrimitive5 As StiStartPointPrimitive
    Public EndPointPrimitive5 As StiEndPointPrimitive
    Public StartPointPrimitive6 As StiStartPointPrimitive
    Public EndPointPrimitive6 As StiEndPointPrimitive
    Public StartPointPrimitive7 As StiStartPointPrimitive
    Public EndPointPrimitive7 As StiEndPointPrimitive
    Public StartPointPrimitive1 As StiStartPointPrimitive
    Public StartPointPrimitive8 As StiStartPointPrimitive
    Public EndPointPrimitive8 As StiEndPointPrimitive
    Public StartPointPrimitive9 As StiStartPointPrimitive
    Public EndPointPrimitive9 As StiEndPointPrimitive
    Public StartPointPrimitive10 As StiStartPointPrimitive
    Public EndPointPrimitive10 As StiEndPointPrimitive
    ''' <summary>
    ''' Text45 is a direct child of Page1 rather than of any band.
    ''' </summary>
    Public Text45 As StiText
    ''' <summary>
    ''' Bound to vnz by DataSourceName, so this band repeats once for each row in that table, in
    ''' table order, because Sort is an empty array.
    ''' </summary>
    Public Data1 As StiDataBand
    Public Text2 As StiText
    Public Text8 As StiText
    Public Text1 As StiText
    Public Text27 As StiText
    Public Text9 As StiText
    Public Text11 As StiText
    Public Text22 As StiText
    Public Text24 As StiText
    Public Text5 As StiText
    Public Text25 As StiText
    ''' <summary>
    ''' Printed once after the last Data1 row. It carries the "Total general" label and the eight
    ''' column sums.
    ''' </summary>
    Public ReportSummary1 As StiReportSummaryBand
    Public Text54 As StiText
    Public Text30 As StiText
    Public Text12 As StiText
    Public Text13 As StiText
    Public Text14 As StiText
    Public Text15 As StiText
    Public Text21 As StiText
    Public Text16 As StiText
    Public Text26 As StiText
    ''' <summary>
    ''' Rectangle1 and the vertical lines span Y 1.28 to about 1.69, the same range as PageHeader1,
    ''' and draw the grid around the captions. Moving one of them means moving its matching point
    ''' primitives too.
    ''' </summary>
    Public Rectangle1 As StiRectanglePrimitive
    Public VerticalLine1 As StiVerticalLinePrimitive
    Public VerticalLine2 As StiVerticalLinePrimitive
    Public VerticalLine3 As StiVerticalLinePrimitive
    Public VerticalLine4 As StiVerticalLinePrimitive
    Public VerticalLine5 As StiVerticalLinePrimitive
    Public VerticalLine6 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive1 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive2 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive3 As StiVerticalLinePrimitive
    Public Page1_Watermark As StiWatermark
    Public Lista_incasari_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings
    ''' <summary>
    ''' Typed view of the "vnz" table. Column names must match both the columns registered in
    ''' InitializeComponent2 and the table supplied at run time. Printed columns from left to right
    ''' are NM Numerar, CA Card, TI Tichete, PR Consum2, CONS Consum, CAZ Cazari, ALT Altele and SM
    ''' TOTAL.
    ''' </summary>
    Public Class vnzDataSource
        Inherits StiDataTableSource
        ''' <summary>
        ''' No columns are added here. InitializeComponent2 adds them to the vnz instance after
        ''' construction.
        ''' </summary>
        Public Sub New()
            ' The name "vnz" is what Data1.DataSourceName binds to. Renaming it here without
            ' changing the band leaves the band with no rows.
            MyBase.New("vnz", "vnz")
        End Sub

        ''' <summary>
        ''' Every accessor converts the raw cell through StiReport.ChangeType to the declared type.
        ''' A non-date value in DATA, or a non-numeric value in the decimal columns, surfaces here
        ''' during rendering.
        ''' </summary>
        Public Overridable ReadOnly Property DATA() As Date
            Get
                Return CType(StiReport.ChangeType(Me("DATA"), GetType(System.DateTime), True), Date)
            End Get
        End Property

        Public Overridable ReadOnly Property NM() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("NM"), GetType(System.Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property CA() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("CA"), GetType(System.Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property TI() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("TI"), GetType(System.Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property PR() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("PR"), GetType(System.Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property ALT() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("ALT"), GetType(System.Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' SM is printed as the row TOTAL exactly as supplied. The report never adds the other
        ''' columns together to produce it.
        ''' </summary>
        Public Overridable ReadOnly Property SM() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("SM"), GetType(System.Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property CONS() As Decimal
            Get
                ' CONS prints under the "Consum" header, while PR prints under "Consum2".
                Return CType(StiReport.ChangeType(Me("CONS"), GetType(System.Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' CAZ prints under the "Cazari" caption and feeds Text26_Sum.
        ''' </summary>
        Public Overridable ReadOnly Property CAZ() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("CAZ"), GetType(System.Decimal), True), Decimal)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The single instance is created in InitializeComponent and added to DataSources at the end of
    ''' InitializeComponent2. Every row handler and Data1__Rendering reads the current record
    ''' through this field.
    ''' </summary>
    Public vnz As vnzDataSource

    Private Sub InitializeComponent()
        Me.vnz = New Lista_incasari.vnzDataSource()
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "", "", "", GetType(System.String), "", True, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_lunaRO", "var_lunaRO", "", GetType(System.String), "''", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_an", "var_an", "", GetType(System.String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_cf", "var_cf", "", GetType(System.String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_densoc", "var_densoc", "", GetType(System.String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "pTitlu", "pTitlu", "", GetType(System.String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "pPL", "pPL", "", GetType(System.String), "", False, False, False))
        Me.NeedsCompiling = False
        '
        'Text26_Sum
        '
        Me.Text26_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()
        '
        'Text16_Sum
        '
        Me.Text16_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()
        '
        'Text21_Sum
        '
        Me.Text21_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()
        '
        'Text15_Sum
        '
        Me.Text15_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()
        '
        'Text14_Sum
        '
        Me.Text14_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()
        '
        'Text13_Sum
        '
        Me.Text13_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()
        '
        'Text12_Sum
        '
        Me.Text12_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()
        '
        'Text30_Sum
        '
        Me.Text30_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()
        '
        'var_lunaRO
        '
        Me.var_lunaRO = "''"
        '
        'var_an
        '
        Me.var_an = ""
        '
        'var_cf
        '
        Me.var_cf = ""
        '
        'var_densoc
        '
        Me.var_densoc = ""
        '
        'pTitlu
        '
        Me.pTitlu = ""
        '
        'pPL
        '
        Me.pPL = ""
        '
        'EngineVersion
        '
        Me.EngineVersion = Stimulsoft.Report.Engine.StiEngineVersion.EngineV2
        '
        'PreviewSettings
        '
        Me.PreviewSettings = 30277727
        '
        'ReferencedAssemblies
        '
        Me.ReferencedAssemblies = New String() {"System.Dll", "System.Drawing.Dll", "System.Windows.Forms.Dll", "System.Data.Dll", "System.Xml.Dll", "Stimulsoft.Controls.Dll", "Stimulsoft.Base.Dll", "Stimulsoft.Report.Dll"}
        '
        'ReportAlias
        '
        Me.ReportAlias = "Lista incasari"
        '
        'ReportChanged
        '
        Me.ReportChanged = New Date(2020, 10, 26, 8, 27, 55, 368)
        '
        'ReportCreated
        '
        Me.ReportCreated = New Date(2008, 12, 19, 13, 2, 38, 0)
        '
        'ReportFile
        '
        Me.ReportFile = "D:\b_teh\gestiune_app\reports\lincvz.mrt"
        '
        'ReportGuid
        '
        Me.ReportGuid = "a1f9c88ebd3a4bb09492a2988fa24b48"
        '
        'ReportName
        '
        Me.ReportName = "Lista incasari"
        '
        'ReportUnit
        '
        Me.ReportUnit = Stimulsoft.Report.StiReportUnitType.Inches
        '
        'ReportVersion
        '
        Me.ReportVersion = "2011.1.904"
        '
        'ScriptLanguage
        '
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
        Me.Page1.TitleBeforeHeader = True
        Me.Page1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 2, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Page1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'ReportTitle1
        '
        Me.ReportTitle1 = New Stimulsoft.Report.Components.StiReportTitleBand()
        Me.ReportTitle1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0.15, 8.07, 0.83)
        Me.ReportTitle1.Name = "ReportTitle1"
        Me.ReportTitle1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.ReportTitle1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text7
        '
        Me.Text7 = New Stimulsoft.Report.Components.StiText()
        Me.Text7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.45, 0.41, 5.45, 0.2)
        Me.Text7.Name = "Text7"
        AddHandler Me.Text7.GetValue, AddressOf Me.Text7__GetValue
        Me.Text7.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text7.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text7.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text7.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Text7.Guid = Nothing
        Me.Text7.Interaction = Nothing
        Me.Text7.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text7.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text7.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text46
        '
        Me.Text46 = New Stimulsoft.Report.Components.StiText()
        Me.Text46.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, 0.2, 4.73, 0.19)
        Me.Text46.Name = "Text46"
        AddHandler Me.Text46.GetValue, AddressOf Me.Text46__GetValue
        Me.Text46.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text46.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text46.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text46.Guid = Nothing
        Me.Text46.Interaction = Nothing
        Me.Text46.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text46.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text46.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text47
        '
        Me.Text47 = New Stimulsoft.Report.Components.StiText()
        Me.Text47.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.05, 0.51, 2.34, 0.2)
        Me.Text47.Name = "Text47"
        AddHandler Me.Text47.GetValue, AddressOf Me.Text47__GetValue
        Me.Text47.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text47.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text47.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text47.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text47.Guid = Nothing
        Me.Text47.Interaction = Nothing
        Me.Text47.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text47.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text47.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text17
        '
        Me.Text17 = New Stimulsoft.Report.Components.StiText()
        Me.Text17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.49, 0.63, 4.59, 0.2)
        Me.Text17.Guid = "bef56dc92552462cb115912e6032074b"
        Me.Text17.Name = "Text17"
        AddHandler Me.Text17.GetValue, AddressOf Me.Text17__GetValue
        Me.Text17.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text17.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text17.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text17.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Text17.Interaction = Nothing
        Me.Text17.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text17.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text17.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text43
        '
        Me.Text43 = New Stimulsoft.Report.Components.StiText()
        Me.Text43.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.32, 0.19, 1.75, 0.2)
        Me.Text43.Guid = "32900b23d4c14c21ae95dd026424beab"
        Me.Text43.Name = "Text43"
        AddHandler Me.Text43.GetValue, AddressOf Me.Text43__GetValue
        Me.Text43.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text43.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text43.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text43.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text43.Interaction = Nothing
        Me.Text43.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text43.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text43.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiDateFormatService("f", " ")
        Me.Text43.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.ReportTitle1.Guid = Nothing
        Me.ReportTitle1.Interaction = Nothing
        '
        'PageFooter1
        '
        Me.PageFooter1 = New Stimulsoft.Report.Components.StiPageFooterBand()
        Me.PageFooter1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 11.25, 8.07, 0.34)
        Me.PageFooter1.Name = "PageFooter1"
        Me.PageFooter1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.PageFooter1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text44
        '
        Me.Text44 = New Stimulsoft.Report.Components.StiText()
        Me.Text44.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.07, 0.07, 2.05, 0.2)
        Me.Text44.Name = "Text44"
        AddHandler Me.Text44.GetValue, AddressOf Me.Text44__GetValue
        Me.Text44.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text44.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text44.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text44.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Text44.Guid = Nothing
        Me.Text44.Interaction = Nothing
        Me.Text44.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text44.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text44.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text31
        '
        Me.Text31 = New Stimulsoft.Report.Components.StiText()
        Me.Text31.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.57, 0.07, 2.0, 0.15)
        Me.Text31.Guid = "f94ee4d0b7b840b690bb43b423fa1c8a"
        Me.Text31.Name = "Text31"
        AddHandler Me.Text31.GetValue, AddressOf Me.Text31__GetValue
        Me.Text31.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text31.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text31.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text31.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Text31.Interaction = Nothing
        Me.Text31.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text31.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text31.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.PageFooter1.Guid = Nothing
        Me.PageFooter1.Interaction = Nothing
        '
        'PageHeader1
        '
        Me.PageHeader1 = New Stimulsoft.Report.Components.StiPageHeaderBand()
        Me.PageHeader1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 1.28, 8.07, 0.45)
        Me.PageHeader1.Name = "PageHeader1"
        Me.PageHeader1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.PageHeader1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text3
        '
        Me.Text3 = New Stimulsoft.Report.Components.StiText()
        Me.Text3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.13, 0.03, 0.2, 0.3)
        Me.Text3.Name = "Text3"
        AddHandler Me.Text3.GetValue, AddressOf Me.Text3__GetValue
        Me.Text3.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text3.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text3.Guid = Nothing
        Me.Text3.Interaction = Nothing
        Me.Text3.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text3.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text3.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text4
        '
        Me.Text4 = New Stimulsoft.Report.Components.StiText()
        Me.Text4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.74, 0.09, 0.47, 0.2)
        Me.Text4.Name = "Text4"
        AddHandler Me.Text4.GetValue, AddressOf Me.Text4__GetValue
        Me.Text4.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text4.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text4.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text4.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text4.Guid = Nothing
        Me.Text4.Interaction = Nothing
        Me.Text4.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text4.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text4.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text18
        '
        Me.Text18 = New Stimulsoft.Report.Components.StiText()
        Me.Text18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.65, 0.1, 0.56, 0.2)
        Me.Text18.Name = "Text18"
        AddHandler Me.Text18.GetValue, AddressOf Me.Text18__GetValue
        Me.Text18.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text18.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text18.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text18.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text18.Guid = Nothing
        Me.Text18.Interaction = Nothing
        Me.Text18.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text18.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text18.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text20
        '
        Me.Text20 = New Stimulsoft.Report.Components.StiText()
        Me.Text20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.64, 0.1, 0.57, 0.2)
        Me.Text20.Name = "Text20"
        AddHandler Me.Text20.GetValue, AddressOf Me.Text20__GetValue
        Me.Text20.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text20.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text20.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text20.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text20.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text20.Guid = Nothing
        Me.Text20.Interaction = Nothing
        Me.Text20.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text20.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text20.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text28
        '
        Me.Text28 = New Stimulsoft.Report.Components.StiText()
        Me.Text28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.42, 0.12, 0.65, 0.2)
        Me.Text28.Name = "Text28"
        AddHandler Me.Text28.GetValue, AddressOf Me.Text28__GetValue
        Me.Text28.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text28.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text28.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text28.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text28.Guid = Nothing
        Me.Text28.Interaction = Nothing
        Me.Text28.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text28.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text28.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text33
        '
        Me.Text33 = New Stimulsoft.Report.Components.StiText()
        Me.Text33.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.17, 0.12, 0.52, 0.2)
        Me.Text33.Name = "Text33"
        AddHandler Me.Text33.GetValue, AddressOf Me.Text33__GetValue
        Me.Text33.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text33.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text33.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text33.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text33.Guid = Nothing
        Me.Text33.Interaction = Nothing
        Me.Text33.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text33.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text33.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text6
        '
        Me.Text6 = New Stimulsoft.Report.Components.StiText()
        Me.Text6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.18, 0.14, 0.52, 0.2)
        Me.Text6.Guid = "9f5e6fb9836c44179faa4ce48ff79cbc"
        Me.Text6.Name = "Text6"
        AddHandler Me.Text6.GetValue, AddressOf Me.Text6__GetValue
        Me.Text6.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text6.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text6.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6.Interaction = Nothing
        Me.Text6.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text6.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text6.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text10
        '
        Me.Text10 = New Stimulsoft.Report.Components.StiText()
        Me.Text10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.38, 0.12, 0.43, 0.2)
        Me.Text10.Guid = "728e626962d044f2bb8d342a4047ec6c"
        Me.Text10.Name = "Text10"
        AddHandler Me.Text10.GetValue, AddressOf Me.Text10__GetValue
        Me.Text10.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text10.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text10.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text10.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text10.Interaction = Nothing
        Me.Text10.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text10.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text10.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text19
        '
        Me.Text19 = New Stimulsoft.Report.Components.StiText()
        Me.Text19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.79, 0.12, 0.55, 0.2)
        Me.Text19.Guid = "15885220ec2c4755bd34a997488fb6ff"
        Me.Text19.Name = "Text19"
        AddHandler Me.Text19.GetValue, AddressOf Me.Text19__GetValue
        Me.Text19.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text19.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text19.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text19.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text19.Interaction = Nothing
        Me.Text19.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text19.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text19.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text23
        '
        Me.Text23 = New Stimulsoft.Report.Components.StiText()
        Me.Text23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.61, 0.11, 0.55, 0.2)
        Me.Text23.Guid = "89e08d6bc09042a1beeb168294a96f20"
        Me.Text23.Name = "Text23"
        AddHandler Me.Text23.GetValue, AddressOf Me.Text23__GetValue
        Me.Text23.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text23.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text23.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text23.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text23.Interaction = Nothing
        Me.Text23.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text23.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text23.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'EndPointPrimitive1
        '
        Me.EndPointPrimitive1 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.75, 0.41, 0.0!, 0.0!)
        Me.EndPointPrimitive1.Name = "EndPointPrimitive1"
        Me.EndPointPrimitive1.ReferenceToGuid = "6550361ca6ea421a9fcd85417bd59bfa"
        Me.EndPointPrimitive1.Guid = Nothing
        Me.EndPointPrimitive1.Interaction = Nothing
        '
        'StartPointPrimitive2
        '
        Me.StartPointPrimitive2 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.4, 0.0!, 0.0!, 0.0!)
        Me.StartPointPrimitive2.Name = "StartPointPrimitive2"
        Me.StartPointPrimitive2.ReferenceToGuid = "07a74cb43ab84eb8b10f28df275cb1cf"
        Me.StartPointPrimitive2.Guid = Nothing
        Me.StartPointPrimitive2.Interaction = Nothing
        '
        'EndPointPrimitive2
        '
        Me.EndPointPrimitive2 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.41, 0.4, 0.0!, 0.0!)
        Me.EndPointPrimitive2.Name = "EndPointPrimitive2"
        Me.EndPointPrimitive2.ReferenceToGuid = "07a74cb43ab84eb8b10f28df275cb1cf"
        Me.EndPointPrimitive2.Guid = Nothing
        Me.EndPointPrimitive2.Interaction = Nothing
        '
        'StartPointPrimitive3
        '
        Me.StartPointPrimitive3 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.44, 0.01, 0.0!, 0.0!)
        Me.StartPointPrimitive3.Name = "StartPointPrimitive3"
        Me.StartPointPrimitive3.ReferenceToGuid = "c0d69983bfcc4ec9b6b09f4857bbbc00"
        Me.StartPointPrimitive3.Guid = Nothing
        Me.StartPointPrimitive3.Interaction = Nothing
        '
        'EndPointPrimitive3
        '
        Me.EndPointPrimitive3 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.44, 0.41, 0.0!, 0.0!)
        Me.EndPointPrimitive3.Name = "EndPointPrimitive3"
        Me.EndPointPrimitive3.ReferenceToGuid = "c0d69983bfcc4ec9b6b09f4857bbbc00"
        Me.EndPointPrimitive3.Guid = Nothing
        Me.EndPointPrimitive3.Interaction = Nothing
        '
        'StartPointPrimitive4
        '
        Me.StartPointPrimitive4 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.38, 0.0!, 0.0!, 0.0!)
        Me.StartPointPrimitive4.Name = "StartPointPrimitive4"
        Me.StartPointPrimitive4.ReferenceToGuid = "41679477599b4903b65bb60d68a12147"
        Me.StartPointPrimitive4.Guid = Nothing
        Me.StartPointPrimitive4.Interaction = Nothing
        '
        'EndPointPrimitive4
        '
        Me.EndPointPrimitive4 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.38, 0.4, 0.0!, 0.0!)
        Me.EndPointPrimitive4.Name = "EndPointPrimitive4"
        Me.EndPointPrimitive4.ReferenceToGuid = "41679477599b4903b65bb60d68a12147"
        Me.EndPointPrimitive4.Guid = Nothing
        Me.EndPointPrimitive4.Interaction = Nothing
        '
        'StartPointPrimitive5
        '
        Me.StartPointPrimitive5 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.31, 0.01, 0.0!, 0.0!)
        Me.StartPointPrimitive5.Name = "StartPointPrimitive5"
        Me.StartPointPrimitive5.ReferenceToGuid = "248b18534e174e8e9d0a3fed1a3b5c30"
        Me.StartPointPrimitive5.Guid = Nothing
        Me.StartPointPrimitive5.Interaction = Nothing
        '
        'EndPointPrimitive5
        '
        Me.EndPointPrimitive5 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.31, 0.41, 0.0!, 0.0!)
        Me.EndPointPrimitive5.Name = "EndPointPrimitive5"
        Me.EndPointPrimitive5.ReferenceToGuid = "248b18534e174e8e9d0a3fed1a3b5c30"
        Me.EndPointPrimitive5.Guid = Nothing
        Me.EndPointPrimitive5.Interaction = Nothing
        '
        'StartPointPrimitive6
        '
        Me.StartPointPrimitive6 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.08, 0.01, 0.0!, 0.0!)
        Me.StartPointPrimitive6.Name = "StartPointPrimitive6"
        Me.StartPointPrimitive6.ReferenceToGuid = "5f6284078b3445adacfc455d4862e115"
        Me.StartPointPrimitive6.Guid = Nothing
        Me.StartPointPrimitive6.Interaction = Nothing
        '
        'EndPointPrimitive6
        '
        Me.EndPointPrimitive6 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.08, 0.41, 0.0!, 0.0!)
        Me.EndPointPrimitive6.Name = "EndPointPrimitive6"
        Me.EndPointPrimitive6.ReferenceToGuid = "5f6284078b3445adacfc455d4862e115"
        Me.EndPointPrimitive6.Guid = Nothing
        Me.EndPointPrimitive6.Interaction = Nothing
        '
        'StartPointPrimitive7
        '
        Me.StartPointPrimitive7 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.93, 0.01, 0.0!, 0.0!)
        Me.StartPointPrimitive7.Name = "StartPointPrimitive7"
        Me.StartPointPrimitive7.ReferenceToGuid = "00b31b1ceaeb41c0ac89aaae0f071e26"
        Me.StartPointPrimitive7.Guid = Nothing
        Me.StartPointPrimitive7.Interaction = Nothing
        '
        'EndPointPrimitive7
        '
        Me.EndPointPrimitive7 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.93, 0.41, 0.0!, 0.0!)
        Me.EndPointPrimitive7.Name = "EndPointPrimitive7"
        Me.EndPointPrimitive7.ReferenceToGuid = "00b31b1ceaeb41c0ac89aaae0f071e26"
        Me.EndPointPrimitive7.Guid = Nothing
        Me.EndPointPrimitive7.Interaction = Nothing
        '
        'StartPointPrimitive1
        '
        Me.StartPointPrimitive1 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.05, 0.0!, 0.0!, 0.0!)
        Me.StartPointPrimitive1.Name = "StartPointPrimitive1"
        Me.StartPointPrimitive1.ReferenceToGuid = "6550361ca6ea421a9fcd85417bd59bfa"
        Me.StartPointPrimitive1.Guid = Nothing
        Me.StartPointPrimitive1.Interaction = Nothing
        '
        'StartPointPrimitive8
        '
        Me.StartPointPrimitive8 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.75, 0.0!, 0.0!, 0.0!)
        Me.StartPointPrimitive8.Name = "StartPointPrimitive8"
        Me.StartPointPrimitive8.ReferenceToGuid = "d6d86bb3db884aaa88f5fc4d943034d8"
        Me.StartPointPrimitive8.Guid = Nothing
        Me.StartPointPrimitive8.Interaction = Nothing
        '
        'EndPointPrimitive8
        '
        Me.EndPointPrimitive8 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.75, 0.4, 0.0!, 0.0!)
        Me.EndPointPrimitive8.Name = "EndPointPrimitive8"
        Me.EndPointPrimitive8.ReferenceToGuid = "d6d86bb3db884aaa88f5fc4d943034d8"
        Me.EndPointPrimitive8.Guid = Nothing
        Me.EndPointPrimitive8.Interaction = Nothing
        '
        'StartPointPrimitive9
        '
        Me.StartPointPrimitive9 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.43, 0.01, 0.0!, 0.0!)
        Me.StartPointPrimitive9.Name = "StartPointPrimitive9"
        Me.StartPointPrimitive9.ReferenceToGuid = "3cabed5663294d63aed24ab8560966ac"
        Me.StartPointPrimitive9.Guid = Nothing
        Me.StartPointPrimitive9.Interaction = Nothing
        '
        'EndPointPrimitive9
        '
        Me.EndPointPrimitive9 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.43, 0.41, 0.0!, 0.0!)
        Me.EndPointPrimitive9.Name = "EndPointPrimitive9"
        Me.EndPointPrimitive9.ReferenceToGuid = "3cabed5663294d63aed24ab8560966ac"
        Me.EndPointPrimitive9.Guid = Nothing
        Me.EndPointPrimitive9.Interaction = Nothing
        '
        'StartPointPrimitive10
        '
        Me.StartPointPrimitive10 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.25, 0.01, 0.0!, 0.0!)
        Me.StartPointPrimitive10.Name = "StartPointPrimitive10"
        Me.StartPointPrimitive10.ReferenceToGuid = "b60acac761854665bd1b537e8e63d40c"
        Me.StartPointPrimitive10.Guid = Nothing
        Me.StartPointPrimitive10.Interaction = Nothing
        '
        'EndPointPrimitive10
        '
        Me.EndPointPrimitive10 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.25, 0.41, 0.0!, 0.0!)
        Me.EndPointPrimitive10.Name = "EndPointPrimitive10"
        Me.EndPointPrimitive10.ReferenceToGuid = "b60acac761854665bd1b537e8e63d40c"
        Me.EndPointPrimitive10.Guid = Nothing
        Me.EndPointPrimitive10.Interaction = Nothing
        Me.PageHeader1.Guid = Nothing
        Me.PageHeader1.Interaction = Nothing
        '
        'Text45
        '
        Me.Text45 = New Stimulsoft.Report.Components.StiText()
        Me.Text45.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.0, 14.83, 1.35, 0.15)
        Me.Text45.Name = "Text45"
        AddHandler Me.Text45.GetValue, AddressOf Me.Text45__GetValue
        Me.Text45.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text45.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text45.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text45.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Text45.Guid = Nothing
        Me.Text45.Interaction = Nothing
        Me.Text45.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text45.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text45.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Data1
        '
        Me.Data1 = New Stimulsoft.Report.Components.StiDataBand()
        Me.Data1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 2.03, 8.07, 0.2)
        Me.Data1.DataSourceName = "vnz"
        Me.Data1.Name = "Data1"
        Me.Data1.Sort = New String(-1) {}
        Me.Data1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Data1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Data1.BusinessObjectGuid = Nothing
        '
        'Text2
        '
        Me.Text2 = New Stimulsoft.Report.Components.StiText()
        Me.Text2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.46, 0.0!, 0.84, 0.2)
        Me.Text2.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text2.Name = "Text2"
        AddHandler Me.Text2.GetValue, AddressOf Me.Text2__GetValue
        Me.Text2.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text2.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text2.Guid = Nothing
        Me.Text2.Interaction = Nothing
        Me.Text2.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text2.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text2.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text2.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text8
        '
        Me.Text8 = New Stimulsoft.Report.Components.StiText()
        Me.Text8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 0.0!, 0.3, 0.2)
        Me.Text8.Name = "Text8"
        AddHandler Me.Text8.GetValue, AddressOf Me.Text8__GetValue
        Me.Text8.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text8.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text8.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text8.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text8.Guid = Nothing
        Me.Text8.Interaction = Nothing
        Me.Text8.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text8.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text8.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text1
        '
        Me.Text1 = New Stimulsoft.Report.Components.StiText()
        Me.Text1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.53, 0.01, 0.71, 0.2)
        Me.Text1.Name = "Text1"
        AddHandler Me.Text1.GetValue, AddressOf Me.Text1__GetValue
        Me.Text1.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.Guid = Nothing
        Me.Text1.Interaction = Nothing
        Me.Text1.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text1.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text1.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiDateFormatService("dd/MM/yyyy", " ")
        Me.Text1.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text27
        '
        Me.Text27 = New Stimulsoft.Report.Components.StiText()
        Me.Text27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.59, 0.0!, 0.65, 0.2)
        Me.Text27.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text27.Name = "Text27"
        AddHandler Me.Text27.GetValue, AddressOf Me.Text27__GetValue
        Me.Text27.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text27.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text27.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text27.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text27.Guid = Nothing
        Me.Text27.Interaction = Nothing
        Me.Text27.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text27.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text27.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text27.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text9
        '
        Me.Text9 = New Stimulsoft.Report.Components.StiText()
        Me.Text9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.8, -0.02, 0.55, 0.2)
        Me.Text9.Guid = "e11a61744fa644f988e79137ec804940"
        Me.Text9.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text9.Name = "Text9"
        AddHandler Me.Text9.GetValue, AddressOf Me.Text9__GetValue
        Me.Text9.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text9.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text9.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text9.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text9.Interaction = Nothing
        Me.Text9.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text9.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text9.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text9.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text11
        '
        Me.Text11 = New Stimulsoft.Report.Components.StiText()
        Me.Text11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.93, 0.01, 0.8, 0.2)
        Me.Text11.Guid = "c64ef78c81e8401f90aa7f6b24a9434f"
        Me.Text11.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text11.Name = "Text11"
        AddHandler Me.Text11.GetValue, AddressOf Me.Text11__GetValue
        Me.Text11.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text11.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text11.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text11.Interaction = Nothing
        Me.Text11.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text11.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text11.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text11.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text22
        '
        Me.Text22 = New Stimulsoft.Report.Components.StiText()
        Me.Text22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.32, 0.0!, 0.56, 0.2)
        Me.Text22.Guid = "672d1da8c46f4b02abc251ee2114ffc2"
        Me.Text22.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text22.Name = "Text22"
        AddHandler Me.Text22.GetValue, AddressOf Me.Text22__GetValue
        Me.Text22.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text22.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text22.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text22.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text22.Interaction = Nothing
        Me.Text22.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text22.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text22.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text22.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text24
        '
        Me.Text24 = New Stimulsoft.Report.Components.StiText()
        Me.Text24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.1, -0.02, 0.66, 0.2)
        Me.Text24.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text24.Name = "Text24"
        AddHandler Me.Text24.GetValue, AddressOf Me.Text24__GetValue
        Me.Text24.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text24.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text24.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text24.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text24.Guid = Nothing
        Me.Text24.Interaction = Nothing
        Me.Text24.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text24.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text24.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text24.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text5
        '
        Me.Text5 = New Stimulsoft.Report.Components.StiText()
        Me.Text5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.39, -0.01, 0.65, 0.2)
        Me.Text5.Guid = "71c65734e6e244d6a0b648624736c33d"
        Me.Text5.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text5.Name = "Text5"
        AddHandler Me.Text5.GetValue, AddressOf Me.Text5__GetValue
        Me.Text5.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text5.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text5.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text5.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text5.Interaction = Nothing
        Me.Text5.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text5.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text5.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text5.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text25
        '
        Me.Text25 = New Stimulsoft.Report.Components.StiText()
        Me.Text25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.61, -0.01, 0.55, 0.2)
        Me.Text25.Guid = "9ec190812ff748d58dbbccb99792ef3a"
        Me.Text25.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text25.Name = "Text25"
        AddHandler Me.Text25.GetValue, AddressOf Me.Text25__GetValue
        Me.Text25.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text25.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text25.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text25.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text25.Interaction = Nothing
        Me.Text25.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text25.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text25.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text25.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Data1.Guid = Nothing
        Me.Data1.Interaction = Nothing
        Me.Data1.MasterComponent = Nothing
        '
        'ReportSummary1
        '
        Me.ReportSummary1 = New Stimulsoft.Report.Components.StiReportSummaryBand()
        Me.ReportSummary1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 2.53, 8.07, 0.3)
        Me.ReportSummary1.Name = "ReportSummary1"
        Me.ReportSummary1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.ReportSummary1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text54
        '
        Me.Text54 = New Stimulsoft.Report.Components.StiText()
        Me.Text54.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.05, -0.01, 7.71, 0.2)
        Me.Text54.Name = "Text54"
        AddHandler Me.Text54.GetValue, AddressOf Me.Text54__GetValue
        Me.Text54.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text54.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.Top, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text54.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text54.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Text54.Guid = Nothing
        Me.Text54.Interaction = Nothing
        Me.Text54.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text54.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text54.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text30
        '
        Me.Text30 = New Stimulsoft.Report.Components.StiText()
        Me.Text30.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.03, -0.01, 0.72, 0.2)
        Me.Text30.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text30.Name = "Text30"
        AddHandler Me.Text30.GetValue, AddressOf Me.Text30__GetValue
        Me.Text30.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text30.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text30.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text30.Guid = Nothing
        Me.Text30.Interaction = Nothing
        Me.Text30.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text30.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text30.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text30.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text12
        '
        Me.Text12 = New Stimulsoft.Report.Components.StiText()
        Me.Text12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.77, 0.01, 0.59, 0.2)
        Me.Text12.Guid = "20eae6e5d90a4e22a14ff1c2900987bd"
        Me.Text12.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text12.Name = "Text12"
        AddHandler Me.Text12.GetValue, AddressOf Me.Text12__GetValue
        Me.Text12.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text12.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text12.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text12.Interaction = Nothing
        Me.Text12.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text12.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text12.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text12.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text13
        '
        Me.Text13 = New Stimulsoft.Report.Components.StiText()
        Me.Text13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.08, 0.01, 0.67, 0.2)
        Me.Text13.Guid = "ccaea87b5bb848c5b2a376909e4a9d25"
        Me.Text13.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text13.Name = "Text13"
        AddHandler Me.Text13.GetValue, AddressOf Me.Text13__GetValue
        Me.Text13.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text13.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text13.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text13.Interaction = Nothing
        Me.Text13.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text13.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text13.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text13.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text14
        '
        Me.Text14 = New Stimulsoft.Report.Components.StiText()
        Me.Text14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.24, 0.01, 0.79, 0.2)
        Me.Text14.Guid = "f8e4649e984048299fcf65dfc7dde839"
        Me.Text14.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text14.Name = "Text14"
        AddHandler Me.Text14.GetValue, AddressOf Me.Text14__GetValue
        Me.Text14.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text14.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text14.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text14.Interaction = Nothing
        Me.Text14.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text14.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text14.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text14.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text15
        '
        Me.Text15 = New Stimulsoft.Report.Components.StiText()
        Me.Text15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.44, 0.0!, 0.79, 0.2)
        Me.Text15.Guid = "bf7edad3d74d4f4a86679a05076ffbca"
        Me.Text15.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text15.Name = "Text15"
        AddHandler Me.Text15.GetValue, AddressOf Me.Text15__GetValue
        Me.Text15.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text15.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text15.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text15.Interaction = Nothing
        Me.Text15.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text15.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text15.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text15.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text21
        '
        Me.Text21 = New Stimulsoft.Report.Components.StiText()
        Me.Text21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.22, 0.01, 0.65, 0.2)
        Me.Text21.Guid = "09015db061d841d0a7280a4518cc9e95"
        Me.Text21.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text21.Name = "Text21"
        AddHandler Me.Text21.GetValue, AddressOf Me.Text21__GetValue
        Me.Text21.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text21.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text21.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text21.Interaction = Nothing
        Me.Text21.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text21.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text21.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text21.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text16
        '
        Me.Text16 = New Stimulsoft.Report.Components.StiText()
        Me.Text16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.52, -0.01, 0.79, 0.2)
        Me.Text16.Guid = "2ae088783223451882783b800a1aa9e9"
        Me.Text16.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text16.Name = "Text16"
        AddHandler Me.Text16.GetValue, AddressOf Me.Text16__GetValue
        Me.Text16.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text16.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text16.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text16.Interaction = Nothing
        Me.Text16.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text16.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text16.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text16.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text26
        '
        Me.Text26 = New Stimulsoft.Report.Components.StiText()
        Me.Text26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.47, 0.0!, 0.69, 0.2)
        Me.Text26.Guid = "182fcaaa8486413c808ab21afb965e89"
        Me.Text26.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text26.Name = "Text26"
        AddHandler Me.Text26.GetValue, AddressOf Me.Text26__GetValue
        Me.Text26.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text26.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text26.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text26.Interaction = Nothing
        Me.Text26.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text26.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text26.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text26.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.ReportSummary1.Guid = Nothing
        Me.ReportSummary1.Interaction = Nothing
        '
        'Rectangle1
        '
        Me.Rectangle1 = New Stimulsoft.Report.Components.StiRectanglePrimitive()
        Me.Rectangle1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.05, 1.28, 7.7, 0.41)
        Me.Rectangle1.Color = System.Drawing.Color.Black
        Me.Rectangle1.Guid = "6550361ca6ea421a9fcd85417bd59bfa"
        Me.Rectangle1.Name = "Rectangle1"
        Me.Rectangle1.Interaction = Nothing
        '
        'VerticalLine1
        '
        Me.VerticalLine1 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.4, 1.28, 0.01, 0.4)
        Me.VerticalLine1.Color = System.Drawing.Color.Black
        Me.VerticalLine1.Guid = "07a74cb43ab84eb8b10f28df275cb1cf"
        Me.VerticalLine1.Name = "VerticalLine1"
        Me.VerticalLine1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine1.Interaction = Nothing
        Me.VerticalLine1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine2
        '
        Me.VerticalLine2 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.44, 1.29, 0.01, 0.4)
        Me.VerticalLine2.Color = System.Drawing.Color.Black
        Me.VerticalLine2.Guid = "c0d69983bfcc4ec9b6b09f4857bbbc00"
        Me.VerticalLine2.Name = "VerticalLine2"
        Me.VerticalLine2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine2.Interaction = Nothing
        Me.VerticalLine2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine3
        '
        Me.VerticalLine3 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.38, 1.28, 0.01, 0.4)
        Me.VerticalLine3.Color = System.Drawing.Color.Black
        Me.VerticalLine3.Guid = "41679477599b4903b65bb60d68a12147"
        Me.VerticalLine3.Name = "VerticalLine3"
        Me.VerticalLine3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine3.Interaction = Nothing
        Me.VerticalLine3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine4
        '
        Me.VerticalLine4 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.31, 1.29, 0.01, 0.4)
        Me.VerticalLine4.Color = System.Drawing.Color.Black
        Me.VerticalLine4.Guid = "248b18534e174e8e9d0a3fed1a3b5c30"
        Me.VerticalLine4.Name = "VerticalLine4"
        Me.VerticalLine4.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine4.Interaction = Nothing
        Me.VerticalLine4.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine5
        '
        Me.VerticalLine5 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.08, 1.29, 0.01, 0.4)
        Me.VerticalLine5.Color = System.Drawing.Color.Black
        Me.VerticalLine5.Guid = "5f6284078b3445adacfc455d4862e115"
        InitializeComponent2()
    End Sub

    Public Sub InitializeComponent2()
        Me.VerticalLine5.Name = "VerticalLine5"
        Me.VerticalLine5.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine5.Interaction = Nothing
        Me.VerticalLine5.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine6
        '
        Me.VerticalLine6 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.93, 1.29, 0.01, 0.4)
        Me.VerticalLine6.Color = System.Drawing.Color.Black
        Me.VerticalLine6.Guid = "00b31b1ceaeb41c0ac89aaae0f071e26"
        Me.VerticalLine6.Name = "VerticalLine6"
        Me.VerticalLine6.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine6.Interaction = Nothing
        Me.VerticalLine6.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive1
        '
        Me.VerticalLinePrimitive1 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.75, 1.28, 0.01, 0.4)
        Me.VerticalLinePrimitive1.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive1.Guid = "d6d86bb3db884aaa88f5fc4d943034d8"
        Me.VerticalLinePrimitive1.Name = "VerticalLinePrimitive1"
        Me.VerticalLinePrimitive1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive1.Interaction = Nothing
        Me.VerticalLinePrimitive1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive2
        '
        Me.VerticalLinePrimitive2 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.43, 1.29, 0.01, 0.4)
        Me.VerticalLinePrimitive2.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive2.Guid = "3cabed5663294d63aed24ab8560966ac"
        Me.VerticalLinePrimitive2.Name = "VerticalLinePrimitive2"
        Me.VerticalLinePrimitive2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive2.Interaction = Nothing
        Me.VerticalLinePrimitive2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive3
        '
        Me.VerticalLinePrimitive3 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.25, 1.29, 0.01, 0.4)
        Me.VerticalLinePrimitive3.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive3.Guid = "b60acac761854665bd1b537e8e63d40c"
        Me.VerticalLinePrimitive3.Name = "VerticalLinePrimitive3"
        Me.VerticalLinePrimitive3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive3.Interaction = Nothing
        Me.VerticalLinePrimitive3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'Page1
        '
        Me.Page1.ExcelSheetValue = Nothing
        Me.Page1.Interaction = Nothing
        Me.Page1.Margins = New Stimulsoft.Report.Components.StiMargins(0.1, 0.1, 0.0!, 0.1)
        '
        'Page1.Watermark
        '
        Me.Page1_Watermark = New Stimulsoft.Report.Components.StiWatermark()
        Me.Page1_Watermark.Font = New System.Drawing.Font("Arial", 100.0!)
        Me.Page1_Watermark.Image = Nothing
        Me.Page1_Watermark.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer)))
        '
        'Lista_incasari_PrinterSettings
        '
        Me.Lista_incasari_PrinterSettings = New Stimulsoft.Report.Print.StiPrinterSettings()
        '
        'PrinterSettings
        '
        Me.PrinterSettings = Me.Lista_incasari_PrinterSettings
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
        Me.Text17.Page = Me.Page1
        Me.Text17.Parent = Me.ReportTitle1
        Me.Text43.Page = Me.Page1
        Me.Text43.Parent = Me.ReportTitle1
        Me.PageFooter1.Page = Me.Page1
        Me.PageFooter1.Parent = Me.Page1
        Me.Text44.Page = Me.Page1
        Me.Text44.Parent = Me.PageFooter1
        Me.Text31.Page = Me.Page1
        Me.Text31.Parent = Me.PageFooter1
        Me.PageHeader1.Page = Me.Page1
        Me.PageHeader1.Parent = Me.Page1
        Me.Text3.Page = Me.Page1
        Me.Text3.Parent = Me.PageHeader1
        Me.Text4.Page = Me.Page1
        Me.Text4.Parent = Me.PageHeader1
        Me.Text18.Page = Me.Page1
        Me.Text18.Parent = Me.PageHeader1
        Me.Text20.Page = Me.Page1
        Me.Text20.Parent = Me.PageHeader1
        Me.Text28.Page = Me.Page1
        Me.Text28.Parent = Me.PageHeader1
        Me.Text33.Page = Me.Page1
        Me.Text33.Parent = Me.PageHeader1
        Me.Text6.Page = Me.Page1
        Me.Text6.Parent = Me.PageHeader1
        Me.Text10.Page = Me.Page1
        Me.Text10.Parent = Me.PageHeader1
        Me.Text19.Page = Me.Page1
        Me.Text19.Parent = Me.PageHeader1
        Me.Text23.Page = Me.Page1
        Me.Text23.Parent = Me.PageHeader1
        Me.EndPointPrimitive1.Page = Me.Page1
        Me.EndPointPrimitive1.Parent = Me.PageHeader1
        Me.StartPointPrimitive2.Page = Me.Page1
        Me.StartPointPrimitive2.Parent = Me.PageHeader1
        Me.EndPointPrimitive2.Page = Me.Page1
        Me.EndPointPrimitive2.Parent = Me.PageHeader1
        Me.StartPointPrimitive3.Page = Me.Page1
        Me.StartPointPrimitive3.Parent = Me.PageHeader1
        Me.EndPointPrimitive3.Page = Me.Page1
        Me.EndPointPrimitive3.Parent = Me.PageHeader1
        Me.StartPointPrimitive4.Page = Me.Page1
        Me.StartPointPrimitive4.Parent = Me.PageHeader1
        Me.EndPointPrimitive4.Page = Me.Page1
        Me.EndPointPrimitive4.Parent = Me.PageHeader1
        Me.StartPointPrimitive5.Page = Me.Page1
        Me.StartPointPrimitive5.Parent = Me.PageHeader1
        Me.EndPointPrimitive5.Page = Me.Page1
        Me.EndPointPrimitive5.Parent = Me.PageHeader1
        Me.StartPointPrimitive6.Page = Me.Page1
        Me.StartPointPrimitive6.Parent = Me.PageHeader1
        Me.EndPointPrimitive6.Page = Me.Page1
        Me.EndPointPrimitive6.Parent = Me.PageHeader1
        Me.StartPointPrimitive7.Page = Me.Page1
        Me.StartPointPrimitive7.Parent = Me.PageHeader1
        Me.EndPointPrimitive7.Page = Me.Page1
        Me.EndPointPrimitive7.Parent = Me.PageHeader1
        Me.StartPointPrimitive1.Page = Me.Page1
        Me.StartPointPrimitive1.Parent = Me.PageHeader1
        Me.StartPointPrimitive8.Page = Me.Page1
        Me.StartPointPrimitive8.Parent = Me.PageHeader1
        Me.EndPointPrimitive8.Page = Me.Page1
        Me.EndPointPrimitive8.Parent = Me.PageHeader1
        Me.StartPointPrimitive9.Page = Me.Page1
        Me.StartPointPrimitive9.Parent = Me.PageHeader1
        Me.EndPointPrimitive9.Page = Me.Page1
        Me.EndPointPrimitive9.Parent = Me.PageHeader1
        Me.StartPointPrimitive10.Page = Me.Page1
        Me.StartPointPrimitive10.Parent = Me.PageHeader1
        Me.EndPointPrimitive10.Page = Me.Page1
        Me.EndPointPrimitive10.Parent = Me.PageHeader1
        Me.Text45.Page = Me.Page1
        Me.Text45.Parent = Me.Page1
        Me.Data1.Page = Me.Page1
        Me.Data1.Parent = Me.Page1
        Me.Text2.Page = Me.Page1
        Me.Text2.Parent = Me.Data1
        Me.Text8.Page = Me.Page1
        Me.Text8.Parent = Me.Data1
        Me.Text1.Page = Me.Page1
        Me.Text1.Parent = Me.Data1
        Me.Text27.Page = Me.Page1
        Me.Text27.Parent = Me.Data1
        Me.Text9.Page = Me.Page1
        Me.Text9.Parent = Me.Data1
        Me.Text11.Page = Me.Page1
        Me.Text11.Parent = Me.Data1
        Me.Text22.Page = Me.Page1
        Me.Text22.Parent = Me.Data1
        Me.Text24.Page = Me.Page1
        Me.Text24.Parent = Me.Data1
        Me.Text5.Page = Me.Page1
        Me.Text5.Parent = Me.Data1
        Me.Text25.Page = Me.Page1
        Me.Text25.Parent = Me.Data1
        Me.ReportSummary1.Page = Me.Page1
        Me.ReportSummary1.Parent = Me.Page1
        Me.Text54.Page = Me.Page1
        Me.Text54.Parent = Me.ReportSummary1
        Me.Text30.Page = Me.Page1
        Me.Text30.Parent = Me.ReportSummary1
        Me.Text12.Page = Me.Page1
        Me.Text12.Parent = Me.ReportSummary1
        Me.Text13.Page = Me.Page1
        Me.Text13.Parent = Me.ReportSummary1
        Me.Text14.Page = Me.Page1
        Me.Text14.Parent = Me.ReportSummary1
        Me.Text15.Page = Me.Page1
        Me.Text15.Parent = Me.ReportSummary1
        Me.Text21.Page = Me.Page1
        Me.Text21.Parent = Me.ReportSummary1
        Me.Text16.Page = Me.Page1
        Me.Text16.Parent = Me.ReportSummary1
        Me.Text26.Page = Me.Page1
        Me.Text26.Parent = Me.ReportSummary1
        Me.Rectangle1.Page = Me.Page1
        Me.Rectangle1.Parent = Me.Page1
        Me.VerticalLine1.Page = Me.Page1
        Me.VerticalLine1.Parent = Me.Page1
        Me.VerticalLine2.Page = Me.Page1
        Me.VerticalLine2.Parent = Me.Page1
        Me.VerticalLine3.Page = Me.Page1
        Me.VerticalLine3.Parent = Me.Page1
        Me.VerticalLine4.Page = Me.Page1
        Me.VerticalLine4.Parent = Me.Page1
        Me.VerticalLine5.Page = Me.Page1
        Me.VerticalLine5.Parent = Me.Page1
        Me.VerticalLine6.Page = Me.Page1
        Me.VerticalLine6.Parent = Me.Page1
        Me.VerticalLinePrimitive1.Page = Me.Page1
        Me.VerticalLinePrimitive1.Parent = Me.Page1
        Me.VerticalLinePrimitive2.Page = Me.Page1
        Me.VerticalLinePrimitive2.Parent = Me.Page1
        Me.VerticalLinePrimitive3.Page = Me.Page1
        Me.VerticalLinePrimitive3.Parent = Me.Page1
        AddHandler Me.Data1.BeginRender, AddressOf Me.Data1__BeginRender
        AddHandler Me.Data1.EndRender, AddressOf Me.Data1__EndRender
        AddHandler Me.Data1.Rendering, AddressOf Me.Data1__Rendering
        AddHandler Me.EndRender, AddressOf Me.Lista_incasariWordsToEnd__EndRender
        Me.AggregateFunctions = New Object() {Me.Text30_Sum, Me.Text12_Sum, Me.Text13_Sum, Me.Text14_Sum, Me.Text15_Sum, Me.Text21_Sum, Me.Text16_Sum, Me.Text26_Sum}
        Me.ReportTitle1.Components.Clear()
        Me.ReportTitle1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text7, Me.Text46, Me.Text47, Me.Text17, Me.Text43})
        Me.PageFooter1.Components.Clear()
        Me.PageFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text44, Me.Text31})
        Me.PageHeader1.Components.Clear()
        Me.PageHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text3, Me.Text4, Me.Text18, Me.Text20, Me.Text28, Me.Text33, Me.Text6, Me.Text10, Me.Text19, Me.Text23, Me.EndPointPrimitive1, Me.StartPointPrimitive2, Me.EndPointPrimitive2, Me.StartPointPrimitive3, Me.EndPointPrimitive3, Me.StartPointPrimitive4, Me.EndPointPrimitive4, Me.StartPointPrimitive5, Me.EndPointPrimitive5, Me.StartPointPrimitive6, Me.EndPointPrimitive6, Me.StartPointPrimitive7, Me.EndPointPrimitive7, Me.StartPointPrimitive1, Me.StartPointPrimitive8, Me.EndPointPrimitive8, Me.StartPointPrimitive9, Me.EndPointPrimitive9, Me.StartPointPrimitive10, Me.EndPointPrimitive10})
        Me.Data1.Components.Clear()
        Me.Data1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text2, Me.Text8, Me.Text1, Me.Text27, Me.Text9, Me.Text11, Me.Text22, Me.Text24, Me.Text5, Me.Text25})
        Me.ReportSummary1.Components.Clear()
        Me.ReportSummary1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text54, Me.Text30, Me.Text12, Me.Text13, Me.Text14, Me.Text15, Me.Text21, Me.Text16, Me.Text26})
        Me.Page1.Components.Clear()
        Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.ReportTitle1, Me.PageFooter1, Me.PageHeader1, Me.Text45, Me.Data1, Me.ReportSummary1, Me.Rectangle1, Me.VerticalLine1, Me.VerticalLine2, Me.VerticalLine3, Me.VerticalLine4, Me.VerticalLine5, Me.VerticalLine6, Me.VerticalLinePrimitive1, Me.VerticalLinePrimitive2, Me.VerticalLinePrimitive3})
        Me.Pages.Clear()
        Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})
        Me.vnz.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("DATA", "DATA", "DATA", GetType(System.DateTime)), New Stimulsoft.Report.Dictionary.StiDataColumn("NM", "NM", "NM", GetType(System.Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("CA", "CA", "CA", GetType(System.Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("TI", "TI", "TI", GetType(System.Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("PR", "PR", "PR", GetType(System.Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("ALT", "ALT", "ALT", GetType(System.Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("SM", "SM", "SM", GetType(System.Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("CONS", "CONS", "CONS", GetType(System.Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("CAZ", "CAZ", "CAZ", GetType(System.Decimal))})
        Me.DataSources.Add(Me.vnz)
    End Sub

    ''' <summary>
    ''' Fired for Text7, the large bold line in the title band.
    ''' </summary>
    Public Sub Text7__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The fixed title prefix is followed by pTitlu. An unset pTitlu leaves only the prefix.
        e.Value = "Incasari vanzari  " & ToString(sender, Me.pTitlu, True)
    End Sub

    Public Sub Text46__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' var_densoc is printed as passed, at the top left of the title band, with nothing added
        ' around it.
        e.Value = ToString(sender, Me.var_densoc, True)
    End Sub

    ''' <summary>
    ''' Sits at the left of the title band, under the var_densoc line.
    ''' </summary>
    Public Sub Text47__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The tax code is printed exactly as passed in var_cf, with no formatting applied.
        e.Value = "Cod fiscal : " & ToString(sender, Me.var_cf, True)
    End Sub

    Public Sub Text17__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' pPL fills the second bold title line with no prefix, so an empty pPL leaves that line
        ' blank.
        e.Value = ToString(sender, Me.pPL, True)
    End Sub

    Public Sub Text43__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Me.Time is formatted with the "f" date format, a long date with short time, so the text
        ' follows the current culture.
        e.Value = Me.Text43.TextFormat.Format(CheckExcelValue(sender, Me.Time))
    End Sub

    Public Sub Text44__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The total page count is known only after the whole report has rendered. The text is
        ' therefore kept as a placeholder here and filled in by
        ' Lista_incasariWordsToEnd__EndRender.
        e.Value = "#%#pagina {PageNumber}/{TotalPageCount}"
        ' StoreToPrinted keeps this text on the rendered footer, so the later SetText in the
        ' report's EndRender can rewrite it.
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Produces the final footer text, for example "pagina 2/5". It is called only after the whole
    ''' report has rendered, when TotalPageCount is final.
    ''' </summary>
    Public Function Text44_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As System.String
        ' Both numbers pass through ToString without padding, so page 3 of 12 gives "pagina 3/12".
        Dim Text44_GetValue_End_Value As System.String = "pagina " & ToString(sender, Me.PageNumber, True) & "/" & ToString(sender, Me.TotalPageCount, True)
        Return Text44_GetValue_End_Value
    End Function

    Public Sub Text31__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The trailing Chr(13) & Chr(10) adds a line break after the fixed notice text.
        e.Value = "(c) Sample Vendor  www.vendor.example" & Chr(13) & Chr(10)
    End Sub

    ''' <summary>
    ''' Captions are fixed strings and line up with their data cells only by X position. For
    ''' example, "Numerar" at X 1.65 sits over the NM cell Text2 at X 1.46, so moving one without
    ''' the other breaks the column.
    ''' </summary>
    Public Sub Text3__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Nr.crt"
    End Sub

    Public Sub Text4__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Heads the date cell Text1, which is formatted as dd/MM/yyyy.
        e.Value = "Data"
    End Sub

    Public Sub Text18__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Numerar"
    End Sub

    Public Sub Text20__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Heads CA, printed by Text27 and summed by Text15_Sum.
        e.Value = "Card"
    End Sub

    Public Sub Text28__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Heads TI, printed by Text5 and summed by Text14_Sum.
        e.Value = "Tichete"
    End Sub

    Public Sub Text33__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Heads PR, printed by Text24 and summed by Text13_Sum.
        e.Value = "Consum2"
    End Sub

    Public Sub Text6__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Heads SM, printed by Text11 and summed by Text30_Sum. SM is the supplied row total, not
        ' a sum of the columns to its left.
        e.Value = "TOTAL"
    End Sub

    Public Sub Text10__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Heads ALT, printed by Text22 and summed by Text21_Sum.
        e.Value = "Altele"
    End Sub

    Public Sub Text19__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Heads CONS, printed by Text9 and summed by Text12_Sum.
        e.Value = "Consum"
    End Sub

    Public Sub Text23__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Heads CAZ, printed by Text25 and summed by Text26_Sum.
        e.Value = "Cazari"
    End Sub

    Public Sub Text45__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' This fixed notice is Text45, the page-level text that sits outside every band.
        e.Value = "(c) Sample Vendor S.R.L. " & Chr(13) & Chr(10)
    End Sub

    Public Sub Text2__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The row amount cells use two decimals, "." as the decimal separator and "," for
        ' thousands, so 1234567.891 prints as "1,234,567.89".
        e.Value = Me.Text2.TextFormat.Format(CheckExcelValue(sender, Me.vnz.NM))
    End Sub

    Public Sub Text8__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Line is the row's position within Data1, starting at 1, so the third row prints "3.".
        e.Value = ToString(sender, Me.Line, True) & "."
    End Sub

    Public Sub Text1__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Dates are printed as dd/MM/yyyy whatever the culture, for example 05/03/2020 for 5
        ' March.
        e.Value = Me.Text1.TextFormat.Format(CheckExcelValue(sender, Me.vnz.DATA))
    End Sub

    ''' <summary>
    ''' Uses the same two-decimal number format as Text2, so 0 prints as "0.00".
    ''' </summary>
    Public Sub Text27__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text27.TextFormat.Format(CheckExcelValue(sender, Me.vnz.CA))
    End Sub

    Public Sub Text9__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Text9, Text22 and Text25 have Type DataColumn, unlike their neighbours, but each still
        ' gets its value from its handler through the same number format.
        e.Value = Me.Text9.TextFormat.Format(CheckExcelValue(sender, Me.vnz.CONS))
    End Sub

    Public Sub Text11__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The row total is set in bold to match the TOTAL header.
        e.Value = Me.Text11.TextFormat.Format(CheckExcelValue(sender, Me.vnz.SM))
    End Sub

    Public Sub Text22__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' ALT prints under the "Altele" caption.
        e.Value = Me.Text22.TextFormat.Format(CheckExcelValue(sender, Me.vnz.ALT))
    End Sub

    Public Sub Text24__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' PR prints under the "Consum2" caption, to the left of CONS.
        e.Value = Me.Text24.TextFormat.Format(CheckExcelValue(sender, Me.vnz.PR))
    End Sub

    Public Sub Text5__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' TI prints under the "Tichete" caption.
        e.Value = Me.Text5.TextFormat.Format(CheckExcelValue(sender, Me.vnz.TI))
    End Sub

    Public Sub Text25__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' CAZ prints under the "Cazari" caption.
        e.Value = Me.Text25.TextFormat.Format(CheckExcelValue(sender, Me.vnz.CAZ))
    End Sub

    Public Sub Text54__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Text54 spans nearly the full width (7.71) with only a top border, so it also draws the
        ' rule above the totals, and the sum texts sit over its right part.
        e.Value = "Total general"
    End Sub

    Public Sub Text30__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' This placeholder is stored with the printed page and replaced once Data1 has finished.
        ' The expression must stay in step with the CalcItem call for the same accumulator in
        ' Data1__Rendering, or the printed total will disagree with the designer text.
        e.Value = "#%#{Sum(Data1,(Math.Round(vnz.SM,2)))}"
        ' Without StoreToPrinted the placeholder would not be kept with the printed page, and the
        ' SetText call in Data1__EndRender would have nothing to replace.
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Formats the completed SM sum with the same number format as the row cells. The other _End
    ''' functions below follow the same pattern for their own column.
    ''' </summary>
    Public Function Text30_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As System.String
        ' The accumulator value is converted to Decimal, then formatted like the row cells. For
        ' example, rows of 1200.50 and 300 give a sum of 1500.50, which prints as "1,500.50".
        Dim Text30_GetValue_End_Value As System.String = Me.Text30.TextFormat.Format(CheckExcelValue(sender, CType(StiReport.ChangeType(Me.Text30_Sum.GetValue(), GetType(System.Decimal), True), System.Decimal)))
        Return Text30_GetValue_End_Value
    End Function

    ''' <summary>
    ''' Must stay listed in AggregateFunctions and be handled in all three Data1 events: Init,
    ''' CalcItem and SetText. Dropping any one of these leaves the total empty or stale.
    ''' </summary>
    Public Text30_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService

    ''' <summary>
    ''' Placeholder for the CONS total. It must name the same column that Data1__Rendering feeds
    ''' into Text12_Sum.
    ''' </summary>
    Public Sub Text12__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(Math.Round(vnz.CONS,2)))}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Reads Text12_Sum only after Data1__EndRender has switched Text12 to this function, so every
    ''' row has been counted.
    ''' </summary>
    Public Function Text12_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As System.String
        Dim Text12_GetValue_End_Value As System.String = Me.Text12.TextFormat.Format(CheckExcelValue(sender, CType(StiReport.ChangeType(Me.Text12_Sum.GetValue(), GetType(System.Decimal), True), System.Decimal)))
        Return Text12_GetValue_End_Value
    End Function

    ''' <summary>
    ''' Collects rounded CONS values, one per Data1 row.
    ''' </summary>
    Public Text12_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService

    ''' <summary>
    ''' Placeholder for the PR total, fed into Text13_Sum.
    ''' </summary>
    Public Sub Text13__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(Math.Round(vnz.PR,2)))}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text13_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As System.String
        Dim Text13_GetValue_End_Value As System.String = Me.Text13.TextFormat.Format(CheckExcelValue(sender, CType(StiReport.ChangeType(Me.Text13_Sum.GetValue(), GetType(System.Decimal), True), System.Decimal)))
        Return Text13_GetValue_End_Value
    End Function

    ''' <summary>
    ''' Collects rounded PR values, one per Data1 row.
    ''' </summary>
    Public Text13_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService

    ''' <summary>
    ''' Placeholder for the TI total, fed into Text14_Sum.
    ''' </summary>
    Public Sub Text14__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(Math.Round(vnz.TI,2)))}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text14_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As System.String
        Dim Text14_GetValue_End_Value As System.String = Me.Text14.TextFormat.Format(CheckExcelValue(sender, CType(StiReport.ChangeType(Me.Text14_Sum.GetValue(), GetType(System.Decimal), True), System.Decimal)))
        Return Text14_GetValue_End_Value
    End Function

    ''' <summary>
    ''' Collects rounded TI values, one per Data1 row.
    ''' </summary>
    Public Text14_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService

    ''' <summary>
    ''' Placeholder for the CA total, fed into Text15_Sum.
    ''' </summary>
    Public Sub Text15__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(Math.Round(vnz.CA,2)))}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text15_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As System.String
        Dim Text15_GetValue_End_Value As System.String = Me.Text15.TextFormat.Format(CheckExcelValue(sender, CType(StiReport.ChangeType(Me.Text15_Sum.GetValue(), GetType(System.Decimal), True), System.Decimal)))
        Return Text15_GetValue_End_Value
    End Function

    ''' <summary>
    ''' Collects rounded CA values, one per Data1 row.
    ''' </summary>
    Public Text15_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService

    ''' <summary>
    ''' Placeholder for the ALT total, fed into Text21_Sum.
    ''' </summary>
    Public Sub Text21__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(Math.Round(vnz.ALT,2)))}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text21_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As System.String
        Dim Text21_GetValue_End_Value As System.String = Me.Text21.TextFormat.Format(CheckExcelValue(sender, CType(StiReport.ChangeType(Me.Text21_Sum.GetValue(), GetType(System.Decimal), True), System.Decimal)))
        Return Text21_GetValue_End_Value
    End Function

    ''' <summary>
    ''' Collects rounded ALT values, one per Data1 row.
    ''' </summary>
    Public Text21_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService

    ''' <summary>
    ''' Placeholder for the NM total, fed into Text16_Sum. The text name and the column name do not
    ''' follow the same order.
    ''' </summary>
    Public Sub Text16__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(Math.Round(vnz.NM,2)))}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text16_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As System.String
        Dim Text16_GetValue_End_Value As System.String = Me.Text16.TextFormat.Format(CheckExcelValue(sender, CType(StiReport.ChangeType(Me.Text16_Sum.GetValue(), GetType(System.Decimal), True), System.Decimal)))
        Return Text16_GetValue_End_Value
    End Function

    ''' <summary>
    ''' Collects rounded NM values, one per Data1 row.
    ''' </summary>
    Public Text16_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService

    ''' <summary>
    ''' Placeholder for the CAZ total, fed into Text26_Sum.
    ''' </summary>
    Public Sub Text26__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(Math.Round(vnz.CAZ,2)))}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text26_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As System.String
        Dim Text26_GetValue_End_Value As System.String = Me.Text26.TextFormat.Format(CheckExcelValue(sender, CType(StiReport.ChangeType(Me.Text26_Sum.GetValue(), GetType(System.Decimal), True), System.Decimal)))
        Return Text26_GetValue_End_Value
    End Function

    ''' <summary>
    ''' Collects rounded CAZ values, one per Data1 row.
    ''' </summary>
    Public Text26_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService

    ''' <summary>
    ''' Resets all eight accumulators and clears their summary texts before the first row. Without
    ''' this, a second render of the same report instance would add onto the previous totals.
    ''' </summary>
    Public Sub Data1__BeginRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Each Init is paired with clearing the same summary text. A new total column needs both
        ' lines here, as well as entries in Data1__Rendering, Data1__EndRender and
        ' AggregateFunctions.
        Me.Text30_Sum.Init()
        Me.Text30.TextValue = ""
        Me.Text12_Sum.Init()
        Me.Text12.TextValue = ""
        Me.Text13_Sum.Init()
        Me.Text13.TextValue = ""
        Me.Text14_Sum.Init()
        Me.Text14.TextValue = ""
        Me.Text15_Sum.Init()
        Me.Text15.TextValue = ""
        Me.Text21_Sum.Init()
        Me.Text21.TextValue = ""
        Me.Text16_Sum.Init()
        Me.Text16.TextValue = ""
        Me.Text26_Sum.Init()
        Me.Text26.TextValue = ""
    End Sub

    ''' <summary>
    ''' Runs after the last row. Each summary text is switched to its _End function, which reads the
    ''' finished accumulator. The summary band therefore shows the sum of every row in Data1 and not
    ''' a running value.
    ''' </summary>
    Public Sub Data1__EndRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' SetText swaps the stored placeholder for a delegate. The order of these calls does not
        ' matter, because each _End function reads only its own accumulator.
        Me.Text30.SetText(New StiGetValue(AddressOf Text30_GetValue_End))
        Me.Text12.SetText(New StiGetValue(AddressOf Text12_GetValue_End))
        Me.Text13.SetText(New StiGetValue(AddressOf Text13_GetValue_End))
        Me.Text14.SetText(New StiGetValue(AddressOf Text14_GetValue_End))
        Me.Text15.SetText(New StiGetValue(AddressOf Text15_GetValue_End))
        Me.Text21.SetText(New StiGetValue(AddressOf Text21_GetValue_End))
        Me.Text16.SetText(New StiGetValue(AddressOf Text16_GetValue_End))
        Me.Text26.SetText(New StiGetValue(AddressOf Text26_GetValue_End))
    End Sub

    ''' <summary>
    ''' Runs once per data row. Each value is rounded to two decimals before it is added, so a total
    ''' is the sum of rounded values rather than the rounded sum. For example, rows of 1.004 and
    ''' 1.004 add 1.00 + 1.00 = 2.00, where rounding 2.008 would give 2.01. Math.Round on Decimal
    ''' rounds halves to even, so 2.345 becomes 2.34.
    ''' </summary>
    Public Sub Data1__Rendering(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Each accumulator must receive the column its placeholder names, for example Text30_Sum
        ' with SM. A swapped pair would print one column's total under another column's caption.
        Me.Text30_Sum.CalcItem(Math.Round(vnz.SM, 2))
        Me.Text12_Sum.CalcItem(Math.Round(vnz.CONS, 2))
        Me.Text13_Sum.CalcItem(Math.Round(vnz.PR, 2))
        Me.Text14_Sum.CalcItem(Math.Round(vnz.TI, 2))
        Me.Text15_Sum.CalcItem(Math.Round(vnz.CA, 2))
        Me.Text21_Sum.CalcItem(Math.Round(vnz.ALT, 2))
        Me.Text16_Sum.CalcItem(Math.Round(vnz.NM, 2))
        Me.Text26_Sum.CalcItem(Math.Round(vnz.CAZ, 2))
    End Sub

    ''' <summary>
    ''' Report-level EndRender, so it fires after every page exists. Hooking it to Data1 instead
    ''' would run before the page count is known.
    ''' </summary>
    Public Sub Lista_incasariWordsToEnd__EndRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Only the footer needs this late pass. The column totals are already finished in
        ' Data1__EndRender, before the page count is known.
        Me.Text44.SetText(New StiGetValue(AddressOf Text44_GetValue_End))
    End Sub
End Class
