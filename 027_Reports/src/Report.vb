' Builds a report on the Stimulsoft engine: a title band, a page header, a page footer, a data
' band over the wtbl source and a summary band, whose components are declared as fields here and
' filled in by GetValue handlers while the report renders. Title and header cells take their text
' from the public string fields (var_densoc, var_perioada, wd1 to wd12), so those fields must hold
' their values by the time the cells are rendered. Row cells read the current row of wtbl. Each
' Conditions handler is paired with the GetValue handler of the same cell and stops that cell from
' printing when its column is zero. The page-count footer is saved during rendering and finished
' by Text50_GetValue_End.
Option Explicit On
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.ComponentModel
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Chart
Imports Stimulsoft.Report.Dictionary
Imports Stimulsoft.Report.Engine


Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

#Region " StiReport Designer generated code - do not modify"
    ''' <summary>
    ''' MyBase.New has to run first so that the StiReport base object exists before
    ''' InitializeComponent works on it.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
#End Region

    ''' <summary>
    ''' The GetValue handlers below read these public string fields, so whoever builds the report
    ''' assigns them before rendering. Only var_densoc and var_perioada feed cells in this class.
    ''' </summary>
    Public var_lunaRO, var_an, var_densoc, var_perioada, var_titlu As String
    ''' <summary>
    ''' wd1 to wd12 go to the twelve period column headings in order, from Text38 (wd1) through
    ''' Text112 (wd12). Adding a column here means adding a matching header cell and handler.
    ''' </summary>
    Public var_DenCS, var_IdCS, wd1, wd2, wd3, wd4, wd5, wd6 As String
    Public wd7, wd8, wd9, wd10, wd11, wd12 As String

    ''' <summary>
    ''' The fields from here on hold the page, bands, text cells and line primitives of the layout.
    ''' The GetValue handlers refer to cells by these names, such as Text38.TextFormat, so renaming
    ''' a field means renaming its uses too.
    ''' </summary>
    Public Page1 As StiPage
    Public ReportTitle1 As StiReportTitleBand
    Public Text7 As StiText
    Public Text46 As StiText
    Public Text23 As StiText
    Public Text92 As StiText
    Public PageFooter1 As StiPageFooterBand
    Public Text50 As StiText
    Public Text51 As StiText
    Public PageHeader1 As StiPageHeaderBand
    Public Text11 As StiText
    Public Text20 As StiText
    Public Text40 As StiText
    Public Text41 As StiText
    Public Text48 As StiText
    Public Text38 As StiText
    Public Text24 As StiText
    Public Text27 As StiText
    Public Text29 As StiText
    Public Text33 As StiText
    Public Text36 As StiText
    Public Text37 As StiText
    Public Text108 As StiText
    Public Text109 As StiText
    Public Text110 As StiText
    Public Text111 As StiText
    Public Text112 As StiText
    Public Text1 As StiText
    Public StartPointPrimitive27 As StiStartPointPrimitive
    Public EndPointPrimitive17 As StiEndPointPrimitive
    Public StartPointPrimitive45 As StiStartPointPrimitive
    Public StartPointPrimitive47 As StiStartPointPrimitive
    Public EndPointPrimitive23 As StiEndPointPrimitive
    Public StartPointPrimitive49 As StiStartPointPrimitive
    Public EndPointPrimitive25 As StiEndPointPrimitive
    Public HorizontalLine15 As StiHorizontalLinePrimitive
    Public EndPointPrimitive21 As StiEndPointPrimitive
    Public StartPointPrimitive1 As StiStartPointPrimitive
    Public EndPointPrimitive1 As StiEndPointPrimitive
    Public StartPointPrimitive2 As StiStartPointPrimitive
    Public EndPointPrimitive2 As StiEndPointPrimitive
    Public StartPointPrimitive18 As StiStartPointPrimitive
    Public EndPointPrimitive16 As StiEndPointPrimitive
    Public HorizontalLine8 As StiHorizontalLinePrimitive
    Public StartPointPrimitive4 As StiStartPointPrimitive
    Public EndPointPrimitive4 As StiEndPointPrimitive
    Public StartPointPrimitive6 As StiStartPointPrimitive
    Public EndPointPrimitive6 As StiEndPointPrimitive
    Public StartPointPrimitive11 As StiStartPointPrimitive
    Public EndPointPrimitive11 As StiEndPointPrimitive
    Public HorizontalLinePrimitive2 As StiHorizontalLinePrimitive
    Public StartPointPrimitive42 As StiStartPointPrimitive
    Public EndPointPrimitive39 As StiEndPointPrimitive
    Public StartPointPrimitive43 As StiStartPointPrimitive
    Public EndPointPrimitive40 As StiEndPointPrimitive
    Public HorizontalLinePrimitive3 As StiHorizontalLinePrimitive
    Public StartPointPrimitive8 As StiStartPointPrimitive
    Public EndPointPrimitive8 As StiEndPointPrimitive
    Public StartPointPrimitive12 As StiStartPointPrimitive
    Public EndPointPrimitive12 As StiEndPointPrimitive
    Public StartPointPrimitive13 As StiStartPointPrimitive
    Public EndPointPrimitive13 As StiEndPointPrimitive
    Public StartPointPrimitive14 As StiStartPointPrimitive
    Public EndPointPrimitive14 As StiEndPointPrimitive
    Public StartPointPrimitive15 As StiStartPointPrimitive
    Public EndPointPrimitive15 As StiEndPointPrimitive
    Public StartPointPrimitive35 As StiStartPointPrimitive
    Public EndPointPrimitive31 As StiEndPointPrimitive
    ''' <summary>
    ''' Data band that repeats once for each row of wtbl. The handlers for Text18, Text12, Text61,
    ''' Text4, Text6 and Text13 run once per row, against whichever row is current at that moment.
    ''' </summary>
    Public Data1 As StiDataBand
    Public Text18 As StiText
    Public Text12 As StiText
    Public Text61 As StiText
    Public Text4 As StiText
    Public Text6 As StiText
    Public Text13 As StiText
    Public Text16 As StiText
    Public Text14 As StiText
    Public Text17 As StiText
    Public Text43 As StiText
    Public Text89 As StiText
    Public Text103 As StiText
    Public Text104 As StiText
    Public Text105 As StiText
    Public Text106 As StiText
    Public Text107 As StiText
    Public Text2 As StiText
    Public Text8 As StiText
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
    Public EndPointPrimitive5 As StiEndPointPrimitive
    Public EndPointPrimitive9 As StiEndPointPrimitive
    Public EndPointPrimitive10 As StiEndPointPrimitive
    Public EndPointPrimitive19 As StiEndPointPrimitive
    Public EndPointPrimitive20 As StiEndPointPrimitive
    Public EndPointPrimitive7 As StiEndPointPrimitive
    Public EndPointPrimitive29 As StiEndPointPrimitive
    Public EndPointPrimitive30 As StiEndPointPrimitive
    Public HorizontalLinePrimitive4 As StiHorizontalLinePrimitive
    Public EndPointPrimitive43 As StiEndPointPrimitive
    Public EndPointPrimitive28 As StiEndPointPrimitive
    Public EndPointPrimitive18 As StiEndPointPrimitive
    Public EndPointPrimitive22 As StiEndPointPrimitive
    Public EndPointPrimitive24 As StiEndPointPrimitive
    Public EndPointPrimitive26 As StiEndPointPrimitive
    Public HorizontalLinePrimitive6 As StiHorizontalLinePrimitive
    Public StartPointPrimitive38 As StiStartPointPrimitive
    Public EndPointPrimitive33 As StiEndPointPrimitive
    Public StartPointPrimitive39 As StiStartPointPrimitive
    Public EndPointPrimitive34 As StiEndPointPrimitive
    Public EndPointPrimitive32 As StiEndPointPrimitive
    Public StartPointPrimitive48 As StiStartPointPrimitive
    Public StartPointPrimitive3 As StiStartPointPrimitive
    Public StartPointPrimitive5 As StiStartPointPrimitive
    Public StartPointPrimitive9 As StiStartPointPrimitive
    Public StartPointPrimitive10 As StiStartPointPrimitive
    Public StartPointPrimitive28 As StiStartPointPrimitive
    Public StartPointPrimitive29 As StiStartPointPrimitive
    Public StartPointPrimitive7 As StiStartPointPrimitive
    Public StartPointPrimitive33 As StiStartPointPrimitive
    Public StartPointPrimitive19 As StiStartPointPrimitive
    Public StartPointPrimitive30 As StiStartPointPrimitive
    Public StartPointPrimitive31 As StiStartPointPrimitive
    Public StartPointPrimitive32 As StiStartPointPrimitive
    Public StartPointPrimitive34 As StiStartPointPrimitive
    Public StartPointPrimitive37 As StiStartPointPrimitive
    ''' <summary>
    ''' Summary band printed once at the end of the report. Each TextN_Sum field pairs a decimal-sum
    ''' aggregate with the total cell of the same number.
    ''' </summary>
    Public ReportSummary1 As StiReportSummaryBand
    Public Text3 As StiText
    Public Text22 As StiText
    ''' <summary>
    ''' A decimal sum service holds a running total that grows as the data band's rows pass. Its
    ''' result goes into Text22 in the summary.
    ''' </summary>
    Public Text22_Sum As StiSumDecimalFunctionService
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
    Public Text128 As StiText
    Public Text128_Sum As StiSumDecimalFunctionService
    Public Text129 As StiText
    Public Text129_Sum As StiSumDecimalFunctionService
    Public Text130 As StiText
    Public Text130_Sum As StiSumDecimalFunctionService
    Public Text131 As StiText
    Public Text131_Sum As StiSumDecimalFunctionService
    Public Text132 As StiText
    Public Text132_Sum As StiSumDecimalFunctionService
    Public Text133 As StiText
    Public Text133_Sum As StiSumDecimalFunctionService
    Public Text134 As StiText
    Public Text134_Sum As StiSumDecimalFunctionService
    Public Text9 As StiText
    Public Text9_Sum As StiSumDecimalFunctionService
    Public Text5 As StiText
    Public Text10 As StiText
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
    Public VerticalLinePrimitive2 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive1 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive6 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive7 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive9 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive10 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive3 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive17 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive18 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive4 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive8 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive11 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive22 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive23 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive30 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive31 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive34 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive5 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive12 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive13 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive14 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive15 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive16 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive19 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive20 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive21 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive26 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive27 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive24 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive25 As StiVerticalLinePrimitive
    Public Page1_Watermark As StiWatermark
    Public Report_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings
    ''' <summary>
    ''' Typed data source for the data band. The row handlers read its columns (R1 to R4, DENUMIRE)
    ''' and always see the values of the current row.
    ''' </summary>
    Public wtbl As wtblDataSource

    ''' <summary>
    ''' The report title is a fixed literal, and the value is the same on every page.
    ''' </summary>
    Public Sub Text7__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "REST DE INCASAT"

    End Sub
    ''' <summary>
    ''' Converts var_densoc with the report's ToString helper. The helper takes the sender so that
    ''' the conversion can follow the settings of that component.
    ''' </summary>
    Public Sub Text46__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_densoc, True)

    End Sub
    ''' <summary>
    ''' Time is the report engine's current-time value, so the header shows when the report was
    ''' rendered, not when the data was produced.
    ''' </summary>
    Public Sub Text23__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Time, True)

    End Sub
    ''' <summary>
    ''' Joins the fixed prefix with var_perioada. The period text is added as given, with no date
    ''' parsing or formatting applied here.
    ''' </summary>
    Public Sub Text92__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "LA DATA DE " + ToString(sender, var_perioada, True)

    End Sub
    Public Sub Text50__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The "#%#" marker and the {PageNumber} and {TotalPageCount} placeholders tell the engine
        ' to keep this value and resolve it later. TotalPageCount is not known until every page
        ' has been laid out.
        e.Value = "#%#pagina {PageNumber} din {TotalPageCount}"
        ' StoreToPrinted keeps the placeholder text on each rendered page. The page number can
        ' then be filled in after rendering, through Text50_GetValue_End.
        e.StoreToPrinted = True

    End Sub
    ''' <summary>
    ''' Runs after all pages exist and builds the final footer text from the numbers the engine has
    ''' by then. For example, on the third page of seven it returns "pagina 3 din 7".
    ''' </summary>
    Public Function Text50_GetValue_End(ByVal sender As StiComponent) As String

        Dim result As String = String.Empty
        ' Both counters go through ToString with the sender, so they follow the same conversion as
        ' the other cells.
        result = "pagina " + ToString(sender, PageNumber, True) + " din " + ToString(sender, TotalPageCount, True)

        Return result
    End Function
    ''' <summary>
    ''' A fixed footer credit line that is the same on every page.
    ''' </summary>
    Public Sub Text51__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "(c) Contoso S.R.L.   www.contoso.example"

    End Sub
    ''' <summary>
    ''' The column titles in the page header are plain literals from here down to the CNP heading.
    ''' They are repeated on each page because the page header band is printed on every page.
    ''' </summary>
    Public Sub Text11__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Nr.crt."

    End Sub
    Public Sub Text20__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "NUMELE SI PRENUMELE"

    End Sub
    Public Sub Text40__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "SOLD"

    End Sub
    Public Sub Text41__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "RESTANTE"

    End Sub
    Public Sub Text48__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "CNP"

    End Sub
    Public Sub Text38__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Each period heading sends its wd value through CheckExcelValue and then through the
        ' cell's own TextFormat. The text a heading shows therefore depends both on its wd field
        ' and on the format set on that cell.
        e.Value = Text38.TextFormat.Format(CheckExcelValue(sender, wd1))

    End Sub
    Public Sub Text24__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text24.TextFormat.Format(CheckExcelValue(sender, wd2))

    End Sub
    Public Sub Text27__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text27.TextFormat.Format(CheckExcelValue(sender, wd3))

    End Sub
    Public Sub Text29__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text29.TextFormat.Format(CheckExcelValue(sender, wd4))

    End Sub
    Public Sub Text33__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text33.TextFormat.Format(CheckExcelValue(sender, wd5))

    End Sub
    Public Sub Text36__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text36.TextFormat.Format(CheckExcelValue(sender, wd6))

    End Sub
    Public Sub Text37__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text37.TextFormat.Format(CheckExcelValue(sender, wd7))

    End Sub
    Public Sub Text108__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text108.TextFormat.Format(CheckExcelValue(sender, wd8))

    End Sub
    Public Sub Text109__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text109.TextFormat.Format(CheckExcelValue(sender, wd9))

    End Sub
    Public Sub Text110__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text110.TextFormat.Format(CheckExcelValue(sender, wd10))

    End Sub
    Public Sub Text111__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text111.TextFormat.Format(CheckExcelValue(sender, wd11))

    End Sub
    Public Sub Text112__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The last period heading takes wd12. It is the twelfth and final one of the wd1 to wd12
        ' sequence.
        e.Value = Text112.TextFormat.Format(CheckExcelValue(sender, wd12))

    End Sub
    Public Sub Text1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The literal "TOTAL" goes through the same CheckExcelValue and TextFormat path as the wd
        ' headings, so it is handled like the other column headings.
        e.Value = Text1.TextFormat.Format(CheckExcelValue(sender, "TOTAL"))

    End Sub
    ''' <summary>
    ''' Called for each data row before Text18 is printed. When column R1 of the current row is
    ''' zero, it styles the cell and then sets Enabled to False. A disabled component is not
    ''' printed, so zero values show as a blank cell rather than "0".
    ''' </summary>
    Private Sub Text18_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If wtbl.R1 = 0 Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            ' ApplyFont is called with the permissions mask given here, which decides which font
            ' attributes the condition may override.
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8, FontStyle.Regular), CType(255, StiConditionPermissions))
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            ' Enabled is reset for each row through this handler only when R1 is zero. A non-zero
            ' row skips the If block entirely, so the handler itself never sets Enabled back to
            ' True.
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Shows R1 of the current wtbl row in Text18's own format. Text18_Conditions hides the cell on
    ''' rows where this value is zero.
    ''' </summary>
    Public Sub Text18__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text18.TextFormat.Format(CheckExcelValue(sender, wtbl.R1))

    End Sub
    ''' <summary>
    ''' The name column shows DENUMIRE of the current row as plain text, with no TextFormat applied.
    ''' </summary>
    Public Sub Text12__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.DENUMIRE, True)

    End Sub
    ''' <summary>
    ''' Line is the engine's 1-based row counter for the data band. A trailing period is added, so
    ''' the third row prints "3.".
    ''' </summary>
    Public Sub Text61__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Line, True) + "."

    End Sub
    ''' <summary>
    ''' The same hide-on-zero rule as Text18_Conditions, here tied to column R2 and cell Text4. The
    ''' check and the cell must name the same column, or a cell would be hidden by another column's
    ''' value.
    ''' </summary>
    Private Sub Text4_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If wtbl.R2 = 0 Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8, FontStyle.Regular), CType(255, StiConditionPermissions))
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Shows R2 of the current row through Text4's format. It is the partner of Text4_Conditions.
    ''' </summary>
    Public Sub Text4__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text4.TextFormat.Format(CheckExcelValue(sender, wtbl.R2))

    End Sub
    ''' <summary>
    ''' The hide-on-zero rule for column R3, which drives cell Text6.
    ''' </summary>
    Private Sub Text6_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If wtbl.R3 = 0 Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8, FontStyle.Regular), CType(255, StiConditionPermissions))
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text6__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text6.TextFormat.Format(CheckExcelValue(sender, wtbl.R3))

    End Sub
    ''' <summary>
    ''' The hide-on-zero rule for column R4. It acts on whichever component raised the event, and it
    ''' is named for cell Text13.
    ''' </summary>
    Private Sub Text13_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If wtbl.R4 = 0 Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8, FontStyle.Regular), CType(255, StiConditionPermissions))
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            ' Disabling is the step that actually hides the cell. The color, font and border
            ' changes above it apply only while the component stays enabled.
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub


End Class
