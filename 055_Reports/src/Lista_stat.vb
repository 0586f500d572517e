' Defines a Stimulsoft report that prints one row per record of the stat data source, groups the
' rows by the record's ID, and adds page header and footer text, column captions and per-group
' sums. The constructor builds the component tree through InitializeComponent. During rendering
' the engine calls the GetValue handlers below as each component is printed, so every data-bound
' handler reads whichever row of stat is current at that moment. Company details in the header
' come from public string fields that the calling code fills in before rendering. Numeric and date
' cells are formatted by each text box's own TextFormat, while text cells go through the report's
' ToString helper.
Option Explicit On
Imports System.ComponentModel
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components


Partial Public Class Lista_stat
    Inherits Stimulsoft.Report.StiReport
    ''' <summary>
    ''' Current-row view of the report's data that every data-bound handler reads one column from.
    ''' The engine moves its position as it walks the data band, and no code in this class advances
    ''' it, so a handler's result depends on which band its component sits in.
    ''' </summary>
    Public stat As statDataSource

    ''' <summary>
    ''' Strings supplied by the calling code and read at render time. var_cf is printed after a
    ''' fixed label and var_densoc is printed as given, so both must be set before the report
    ''' renders or the header shows whatever the fields hold then.
    ''' </summary>
    Public var_lunaRO, var_an, var_cf, var_densoc As String
    '
    ' Semnaturi
    '
    Public wSemnat1, wSemnat2, wSemnat3, wSemnat4 As String

    ''' <summary>
    ''' References to the page, bands and components. They stay Nothing until the constructor's
    ''' InitializeComponent call fills them. Handlers such as Text12__GetValue dereference their own
    ''' component, so none of those handlers can run before construction finishes.
    ''' </summary>
    Public Page1 As StiPage
    Public PageFooterBand1 As StiPageFooterBand
    Public Text45 As StiText
    Public Text44 As StiText
    Public Text78 As StiText
    ''' <summary>
    ''' Group header band whose condition comes from GroupHeaderBand1__GetValue for each row, so a
    ''' new group starts each time stat.ID changes from one row to the next.
    ''' </summary>
    Public GroupHeaderBand1 As StiGroupHeaderBand
    Public Text20 As StiText
    Public Text21 As StiText
    Public Text23 As StiText
    Public Text30 As StiText
    Public Text34 As StiText
    Public Text36 As StiText
    Public Text61 As StiText
    Public Text3 As StiText
    Public Text4 As StiText
    Public Text18 As StiText
    Public Text22 As StiText
    Public Text26 As StiText
    Public Text28 As StiText
    Public Text32 As StiText
    Public Text59 As StiText
    Public Text60 As StiText
    Public Text62 As StiText
    Public Text25 As StiText
    Public Text29 As StiText
    Public Text67 As StiText
    Public Text70 As StiText
    Public Text150 As StiText
    Public Text160 As StiText
    Public Text179 As StiText
    Public Text180 As StiText
    Public Text181 As StiText
    Public Text33 As StiText
    Public Text35 As StiText
    Public Text37 As StiText
    Public Text38 As StiText
    Public Text71 As StiText
    Public Text72 As StiText
    Public Text73 As StiText
    Public Text170 As StiText
    Public Text1 As StiText
    Public Text158 As StiText
    Public Text8 As StiText
    Public Text6 As StiText
    Public Text12 As StiText
    Public Text13 As StiText
    Public Text14 As StiText
    Public Text7 As StiText
    Public Text47 As StiText
    Public Text46 As StiText
    Public Text16 As StiText
    Public HorizontalLinePrimitive2 As StiHorizontalLinePrimitive
    Public StartPointPrimitive1 As StiStartPointPrimitive
    Public EndPointPrimitive1 As StiEndPointPrimitive
    Public HorizontalLinePrimitive1 As StiHorizontalLinePrimitive
    Public StartPointPrimitive12 As StiStartPointPrimitive
    Public EndPointPrimitive12 As StiEndPointPrimitive
    Public StartPointPrimitive13 As StiStartPointPrimitive
    Public EndPointPrimitive13 As StiEndPointPrimitive
    Public EndPointPrimitive11 As StiEndPointPrimitive
    Public StartPointPrimitive11 As StiStartPointPrimitive
    Public StartPointPrimitive10 As StiStartPointPrimitive
    Public EndPointPrimitive10 As StiEndPointPrimitive
    Public StartPointPrimitive9 As StiStartPointPrimitive
    Public EndPointPrimitive9 As StiEndPointPrimitive
    Public StartPointPrimitive8 As StiStartPointPrimitive
    Public EndPointPrimitive8 As StiEndPointPrimitive
    Public StartPointPrimitive7 As StiStartPointPrimitive
    Public EndPointPrimitive7 As StiEndPointPrimitive
    Public StartPointPrimitive6 As StiStartPointPrimitive
    Public EndPointPrimitive6 As StiEndPointPrimitive
    Public StartPointPrimitive5 As StiStartPointPrimitive
    Public EndPointPrimitive5 As StiEndPointPrimitive
    Public StartPointPrimitive4 As StiStartPointPrimitive
    Public EndPointPrimitive4 As StiEndPointPrimitive
    Public StartPointPrimitive3 As StiStartPointPrimitive
    Public EndPointPrimitive3 As StiEndPointPrimitive
    Public StartPointPrimitive16 As StiStartPointPrimitive
    Public EndPointPrimitive16 As StiEndPointPrimitive
    Public StartPointPrimitive31 As StiStartPointPrimitive
    Public EndPointPrimitive31 As StiEndPointPrimitive
    Public StartPointPrimitive2 As StiStartPointPrimitive
    Public EndPointPrimitive2 As StiEndPointPrimitive
    ''' <summary>
    ''' Data band that repeats for each row of stat. Every handler that reads stat or Me.Line for a
    ''' cell in this band is evaluated once per row.
    ''' </summary>
    Public Data1 As StiDataBand
    Public Text2 As StiText
    Public Text9 As StiText
    Public Text24 As StiText
    Public Text10 As StiText
    Public Text39 As StiText
    Public Text40 As StiText
    Public Text41 As StiText
    Public Text42 As StiText
    Public Text49 As StiText
    Public Text50 As StiText
    Public Text52 As StiText
    Public Text53 As StiText
    Public Text54 As StiText
    Public Text55 As StiText
    Public Text56 As StiText
    Public Text57 As StiText
    Public Text86 As StiText
    Public Text87 As StiText
    Public Text165 As StiText
    Public Text5 As StiText
    Public Text19 As StiText
    Public Text15 As StiText
    Public Text76 As StiText
    Public Text79 As StiText
    Public Text80 As StiText
    Public Text83 As StiText
    Public Text84 As StiText
    Public Text88 As StiText
    Public EndPointPrimitive27 As StiEndPointPrimitive
    Public EndPointPrimitive30 As StiEndPointPrimitive
    Public HorizontalLine1 As StiHorizontalLinePrimitive
    Public StartPointPrimitive27 As StiStartPointPrimitive
    Public StartPointPrimitive30 As StiStartPointPrimitive
    ''' <summary>
    ''' Footer that closes each ID group. The text boxes declared after it are paired by name with
    ''' decimal sum services.
    ''' </summary>
    Public GroupFooter1 As StiGroupFooterBand
    Public Text89 As StiText
    Public Text91 As StiText
    ''' <summary>
    ''' Each TextN_Sum service accumulates decimal totals for the footer cell TextN it is named
    ''' after. When a footer cell is renamed or removed, its accumulator has to be changed with it.
    ''' </summary>
    Public Text91_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text126 As StiText
    Public Text126_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text127 As StiText
    Public Text127_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text155 As StiText
    Public Text154 As StiText
    Public Text156 As StiText
    Public Text11 As StiText
    Public Text11_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text17 As StiText
    Public Text17_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text27 As StiText
    Public Text27_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text31 As StiText
    Public Text31_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text43 As StiText
    Public Text43_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text48 As StiText
    Public Text48_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text51 As StiText
    Public Text51_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text58 As StiText
    Public Text58_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text63 As StiText
    Public Text63_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text64 As StiText
    Public Text64_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text65 As StiText
    Public Text65_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text66 As StiText
    Public Text66_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text68 As StiText
    Public Text68_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text69 As StiText
    Public Text69_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text74 As StiText
    Public Text74_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text75 As StiText
    Public Text75_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text77 As StiText
    Public Text77_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text81 As StiText
    Public Text81_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text85 As StiText
    Public Text85_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text82 As StiText
    Public Text82_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    ''' <summary>
    ''' Layout primitives for rectangles and lines. None of them has a value handler in this class,
    ''' so moving or removing them does not change any printed value.
    ''' </summary>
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
    Public VerticalLine26 As StiVerticalLinePrimitive
    Public VerticalLine29 As StiVerticalLinePrimitive
    Public VerticalLine30 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive1 As StiVerticalLinePrimitive
    Public VerticalLinePrimitive2 As StiVerticalLinePrimitive
    ''' <summary>
    ''' Watermark for Page1 and printer settings for the report. No handler here reads or changes
    ''' them.
    ''' </summary>
    Public Page1_Watermark As StiWatermark
    Public Lista_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings

    ''' <summary>
    ''' InitializeComponent must run first because every handler that formats through
    ''' Me.TextN.TextFormat needs the component to exist. Code added to the constructor belongs
    ''' after that call, once the fields are populated.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Returns a fixed credit string that reads no data, so the same text prints wherever the
    ''' component is placed.
    ''' </summary>
    Public Sub Text45__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "(c) Northwind Payroll      www.payroll-vendor.example"
    End Sub
    ''' <summary>
    ''' The "#%#" marker together with StoreToPrinted defers this text. The engine keeps the printed
    ''' component and fills it later from Text44_GetValue_End, once TotalPageCount holds the final
    ''' number of pages. Without the deferral the total is not yet known while the page is being
    ''' built.
    ''' </summary>
    Public Sub Text44__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#pagina {PageNumber} din {TotalPageCount}"
        e.StoreToPrinted = True

    End Sub
    ''' <summary>
    ''' Builds the final page counter from the deferred values. On the third of twelve pages it
    ''' yields "pagina 3 din 12", with both numbers passed through the report's ToString helper.
    ''' </summary>
    Public Function Text44_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Text44_GetValue_End = "pagina " & ToString(sender, PageNumber, True) & " din " & ToString(sender, TotalPageCount, True)
    End Function
    ''' <summary>
    ''' Reads stat.ID_SUBUNIT from the row that is current when this component prints. On a
    ''' page-level band that is the row being processed at that point, not necessarily the first or
    ''' last row on the page.
    ''' </summary>
    Public Sub Text78__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stat.ID_SUBUNIT, True)
    End Sub
    ''' <summary>
    ''' Supplies the grouping key for each row. Consecutive rows with equal stat.ID share one header
    ''' and footer, and a change of ID closes the group and opens a new one. For IDs 5, 5, 7, for
    ''' example, the rows form a group of two followed by a group of one.
    ''' </summary>
    Public Sub GroupHeaderBand1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        e.Value = stat.ID
    End Sub
    ''' <summary>
    ''' Column captions begin here. These handlers return constants and never touch stat, so a
    ''' caption can be edited without affecting any data or total.
    ''' </summary>
    Public Sub Text20__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Nume si Prenume"
    End Sub
    Public Sub Text21__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Marca"
    End Sub
    Public Sub Text23__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "CNP"
    End Sub
    Public Sub Text30__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Data angajare"
    End Sub
    Public Sub Text34__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Functie"
    End Sub
    Public Sub Text36__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Data nasterii"
    End Sub
    Public Sub Text61__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Adresa "
    End Sub
    Public Sub Text3__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Nr.crt"
    End Sub
    Public Sub Text4__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Sal.Incadrare"
    End Sub
    Public Sub Text18__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Zile CO"
    End Sub
    Public Sub Text22__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Sp.Noapte"
    End Sub
    Public Sub Text26__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Aj.Somaj"
    End Sub
    Public Sub Text28__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Prime"
    End Sub
    Public Sub Text32__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Somaj"
    End Sub
    Public Sub Text59__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Zile luna"
    End Sub
    Public Sub Text60__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Ore Lucr."
    End Sub
    Public Sub Text62__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Sal.Realizat"
    End Sub
    Public Sub Text25__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "CM CAS"
    End Sub
    Public Sub Text29__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Suma CO "
    End Sub
    Public Sub Text67__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Drepturi"
    End Sub
    Public Sub Text70__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Sanatate"
    End Sub
    Public Sub Text150__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Anul"
    End Sub
    Public Sub Text160__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Luna"
    End Sub
    Public Sub Text179__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Zile Lucr."
    End Sub
    Public Sub Text180__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Zile CAS"
    End Sub
    Public Sub Text181__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "CAS"
    End Sub
    Public Sub Text33__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Venit Net"
    End Sub
    Public Sub Text35__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "AltSmIpoz."
    End Sub
    Public Sub Text37__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "REST PLATA"
    End Sub
    Public Sub Text38__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "CARD"
    End Sub
    Public Sub Text71__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Deduceri"
    End Sub
    Public Sub Text72__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Baza Imp."
    End Sub
    Public Sub Text73__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Impozit"
    End Sub
    Public Sub Text170__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Prima Neta"
    End Sub
    ''' <summary>
    ''' From here on the handlers read the current stat row. Text columns go through the report's
    ''' ToString helper with its third argument True. Numeric and date columns instead use the
    ''' two-step CheckExcelValue and TextFormat pattern.
    ''' </summary>
    Public Sub Text1__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stat.MARCA, True)
    End Sub
    Public Sub Text158__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stat.CNP, True)
    End Sub
    Public Sub Text8__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stat.FUNCTIE, True)
    End Sub
    Public Sub Text6__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stat.NUME, True)
    End Sub
    ''' <summary>
    ''' The hire date passes through CheckExcelValue and then through Text12's own TextFormat, so
    ''' the printed date layout is set by the component's format settings and not by this code.
    ''' </summary>
    Public Sub Text12__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text12.TextFormat.Format(CheckExcelValue(sender, stat.DATA_ANG))
    End Sub
    ''' <summary>
    ''' Uses the same pattern as the hire date, but through Text13's format, so the two dates can
    ''' print differently if their components are formatted differently.
    ''' </summary>
    Public Sub Text13__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text13.TextFormat.Format(CheckExcelValue(sender, stat.DATA_NAST))
    End Sub
    Public Sub Text14__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stat.ADRESA, True)
    End Sub
    ''' <summary>
    ''' Fixed report title. It depends on no data.
    ''' </summary>
    Public Sub Text7__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Fisa de Personal"
    End Sub
    ''' <summary>
    ''' Joins a fixed label to the caller-supplied var_cf at render time, so changing the field
    ''' after rendering has no effect on pages already built.
    ''' </summary>
    Public Sub Text47__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cod fiscal : " & ToString(sender, var_cf, True)
    End Sub
    ''' <summary>
    ''' Prints var_densoc through ToString without any label or format.
    ''' </summary>
    Public Sub Text46__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_densoc, True)
    End Sub
    Public Sub Text16__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Net realizat"
    End Sub
    ''' <summary>
    ''' Money columns use the two-step pattern: CheckExcelValue on the raw stat value, then the text
    ''' box's TextFormat. A text box copied for a new column needs its own format set, because each
    ''' handler formats through its own component and never through a shared one.
    ''' </summary>
    Public Sub Text2__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text2.TextFormat.Format(CheckExcelValue(sender, stat.SAL_INC))
    End Sub
    ''' <summary>
    ''' Numbers the rows using the report's Line counter and appends a period, so the third row
    ''' prints "3.". The number comes from the engine's counter, not from any stat field, so
    ''' reordering the data renumbers the rows.
    ''' </summary>
    Public Sub Text9__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.Line, True) & "."
    End Sub
    ''' <summary>
    ''' Leave days go through Text24's format like the money fields, so how whole or fractional day
    ''' counts appear is decided by that component's format.
    ''' </summary>
    Public Sub Text24__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text24.TextFormat.Format(CheckExcelValue(sender, stat.Z_CO))
    End Sub
    Public Sub Text10__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text10.TextFormat.Format(CheckExcelValue(sender, stat.ZLUNA))
    End Sub
    ''' <summary>
    ''' Each handler from here to the net pay cells reads exactly one stat column and formats it
    ''' through its own component. The column shown under a caption depends only on which stat
    ''' member the handler names.
    ''' </summary>
    Public Sub Text39__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text39.TextFormat.Format(CheckExcelValue(sender, stat.S_CM_A))
    End Sub
    Public Sub Text40__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text40.TextFormat.Format(CheckExcelValue(sender, stat.PENSIE))
    End Sub
    Public Sub Text41__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text41.TextFormat.Format(CheckExcelValue(sender, stat.BRUT_CO))
    End Sub
    Public Sub Text42__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text42.TextFormat.Format(CheckExcelValue(sender, stat.PRIMA))
    End Sub
    Public Sub Text49__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text49.TextFormat.Format(CheckExcelValue(sender, stat.BRUT))
    End Sub
    Public Sub Text50__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text50.TextFormat.Format(CheckExcelValue(sender, stat.SOMAJ))
    End Sub
    Public Sub Text52__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text52.TextFormat.Format(CheckExcelValue(sender, stat.SANATATE))
    End Sub
    ''' <summary>
    ''' The net figures are read from stat as stored and are not computed from the gross and
    ''' deduction cells beside them. A changed formula therefore belongs in the data source and not
    ''' in this report.
    ''' </summary>
    Public Sub Text53__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text53.TextFormat.Format(CheckExcelValue(sender, stat.VENIT_NET))
    End Sub
    Public Sub Text54__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text54.TextFormat.Format(CheckExcelValue(sender, stat.DEDUCERI))
    End Sub
    Public Sub Text55__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text55.TextFormat.Format(CheckExcelValue(sender, stat.ALTE_SUME_IMPOZ))
    End Sub
    Public Sub Text56__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text56.TextFormat.Format(CheckExcelValue(sender, stat.VENIT_IMPOZABIL))
    End Sub
    Public Sub Text57__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text57.TextFormat.Format(CheckExcelValue(sender, stat.IMPOZIT))
    End Sub
    ''' <summary>
    ''' The remaining amount and the card amount each come from their own stat column, and this
    ''' report does no arithmetic between them.
    ''' </summary>
    Public Sub Text86__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text86.TextFormat.Format(CheckExcelValue(sender, stat.REST_PLATA))
    End Sub
    Public Sub Text87__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text87.TextFormat.Format(CheckExcelValue(sender, stat.CARD))
    End Sub
    ''' <summary>
    ''' The month is printed through ToString rather than TextFormat, so no number or date format
    ''' applies to it even if one is set on Text165.
    ''' </summary>
    Public Sub Text165__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stat.LUNA, True)
    End Sub
    ''' <summary>
    ''' Worked hours and worked days use their components' formats, so a format with decimals shows
    ''' fractional hours exactly as stat stores them.
    ''' </summary>
    Public Sub Text5__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text5.TextFormat.Format(CheckExcelValue(sender, stat.ORE_LUCRATE))
    End Sub
    Public Sub Text19__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text19.TextFormat.Format(CheckExcelValue(sender, stat.ZILE_LUCRATE))
    End Sub
    ''' <summary>
    ''' Last data-bound cell. Like the others it reads stat at print time, so it shows per-row
    ''' values only while Text15 stays inside the data band.
    ''' </summary>
    Public Sub Text15__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text15.TextFormat.Format(CheckExcelValue(sender, stat.SUM_REALIZ))
    End Sub

End Class
