' Builds a Stimulsoft report that lists the accounts in the wtbl data source. For each account it
' prints DB_I, CR_I, DB_R and CR_R, their debit and credit sums and a balance, inside a title,
' page header and footer that are filled from public string fields. The caller sets those fields
' and the data source. The report engine then calls the GetValue, Conditions, filter and sort
' handlers below as it renders each band. Rows are kept when TOT is at least 0, sorted by CONT and
' grouped by the first character of CONT. Rows with TOT = 1 are shown in bold with "TT" removed
' from their code, and decimal sum aggregates fill the group footer and report summary totals.
Imports System.ComponentModel
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components


Partial Public Class Lista_Balanata
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Report parameters. The caller assigns them before rendering, and the title, header and
    ''' footer GetValue handlers read them as each text is evaluated.
    ''' </summary>
    Public var_lunaRO As String
    Public var_an As String
    Public var_densoc As String
    Public var_cf As String
    Public var_perioada As String
    Public var_titlu As String
    Public w_dataOra As String
    Public wSemnat1 As String
    Public wSemnat2 As String
    Public wSemnat3 As String
    Public var_pcl As String
    Public WDENRULAJLN As String
    Public vAdresa As String
    Public vCapital As String
    Public wSftExp As String
    Public varLA As String


#Region "StiReport Component"

#Region "Page1"
    ''' <summary>
    ''' Typed references to the report's bands and components. Handlers such as Text13__GetValue use
    ''' them to read a component's TextFormat directly, not through sender.
    ''' </summary>
    Public Page1 As Stimulsoft.Report.Components.StiPage
#Region "ReportTitle1"
    Public ReportTitle1 As Stimulsoft.Report.Components.StiReportTitleBand
    Public Text2 As Stimulsoft.Report.Components.StiText
    Public Text46 As Stimulsoft.Report.Components.StiText
    Public Text27 As Stimulsoft.Report.Components.StiText
    Public Text47 As Stimulsoft.Report.Components.StiText
    Public Text55 As Stimulsoft.Report.Components.StiText
    Public Text59 As Stimulsoft.Report.Components.StiText
    Public Text60 As Stimulsoft.Report.Components.StiText
    Public Text1 As Stimulsoft.Report.Components.StiText
    Public Text12 As Stimulsoft.Report.Components.StiText
#End Region
#Region "PageFooter1"
    ''' <summary>
    ''' Footer band with the page counter (Text50), the wSftExp text (Text51) and a company line
    ''' (Text56).
    ''' </summary>
    Public PageFooter1 As Stimulsoft.Report.Components.StiPageFooterBand
    Public Text50 As Stimulsoft.Report.Components.StiText
    Public Text51 As Stimulsoft.Report.Components.StiText
    Public Text56 As Stimulsoft.Report.Components.StiText
#End Region
#Region "PageHeader1"
    ''' <summary>
    ''' Page header holding the fixed column captions, the run-time caption Text8 and the w_dataOra
    ''' text.
    ''' </summary>
    Public PageHeader1 As Stimulsoft.Report.Components.StiPageHeaderBand
    Public Text3 As Stimulsoft.Report.Components.StiText
    Public Text4 As Stimulsoft.Report.Components.StiText
    Public Text6 As Stimulsoft.Report.Components.StiText
    Public Text8 As Stimulsoft.Report.Components.StiText
    Public Text9 As Stimulsoft.Report.Components.StiText
    Public Text11 As Stimulsoft.Report.Components.StiText
    Public Text22 As Stimulsoft.Report.Components.StiText
    Public Text5 As Stimulsoft.Report.Components.StiText
    Public Text10 As Stimulsoft.Report.Components.StiText
    Public Text7 As Stimulsoft.Report.Components.StiText
    Public Text23 As Stimulsoft.Report.Components.StiText
    Public Text24 As Stimulsoft.Report.Components.StiText
    Public Text25 As Stimulsoft.Report.Components.StiText
    Public Text26 As Stimulsoft.Report.Components.StiText
    Public Text28 As Stimulsoft.Report.Components.StiText
    Public Text29 As Stimulsoft.Report.Components.StiText
    Public Text30 As Stimulsoft.Report.Components.StiText
    Public Text20 As Stimulsoft.Report.Components.StiText
    Public HorizontalLine5 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLine1 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    ''' <summary>
    ''' Start and end point primitives are the anchors Stimulsoft uses to place cross-band line
    ''' primitives, such as the vertical lines declared after the bands.
    ''' </summary>
    Public StartPointPrimitive1 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive1 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive2 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive2 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive6 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive6 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive8 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive8 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive11 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive11 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive13 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive13 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLine2 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive3 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive3 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive4 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive4 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive7 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive9 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive10 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive12 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive12 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive10 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive9 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive7 As Stimulsoft.Report.Components.StiEndPointPrimitive
#End Region
#Region "GroupHeader1"
    ''' <summary>
    ''' Group header whose grouping key comes from GroupHeader1__GetValue, giving one group per
    ''' first character of CONT.
    ''' </summary>
    Public GroupHeader1 As Stimulsoft.Report.Components.StiGroupHeaderBand
#End Region
#Region "Data1"
    ''' <summary>
    ''' Prints one row for each wtbl row that passes Data1__GetFilter, in the order given by
    ''' GetData1_Sort1.
    ''' </summary>
    Public Data1 As Stimulsoft.Report.Components.StiDataBand
    Public txtCont As Stimulsoft.Report.Components.StiText
    Public txtDencont As Stimulsoft.Report.Components.StiText
    Public Text13 As Stimulsoft.Report.Components.StiText
    Public Text14 As Stimulsoft.Report.Components.StiText
    Public Text15 As Stimulsoft.Report.Components.StiText
    Public Text16 As Stimulsoft.Report.Components.StiText
    Public txtCont2 As Stimulsoft.Report.Components.StiText
    Public Text18 As Stimulsoft.Report.Components.StiText
    Public Text19 As Stimulsoft.Report.Components.StiText
    Public Text31 As Stimulsoft.Report.Components.StiText
    Public Text32 As Stimulsoft.Report.Components.StiText
#End Region
#Region "GroupFooter1"
    Public GroupFooter1 As Stimulsoft.Report.Components.StiGroupFooterBand
    Public Panel1 As Stimulsoft.Report.Components.StiPanel
    Public Text21 As Stimulsoft.Report.Components.StiText
    Public Text36 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Decimal sum aggregates, one for each of the eight totals texts in this footer, which prints
    ''' at the end of each first-character group.
    ''' </summary>
    Public Text36_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text37 As Stimulsoft.Report.Components.StiText
    Public Text37_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text38 As Stimulsoft.Report.Components.StiText
    Public Text38_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text39 As Stimulsoft.Report.Components.StiText
    Public Text39_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text40 As Stimulsoft.Report.Components.StiText
    Public Text40_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text49 As Stimulsoft.Report.Components.StiText
    Public Text49_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text48 As Stimulsoft.Report.Components.StiText
    Public Text48_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text35 As Stimulsoft.Report.Components.StiText
    Public Text35_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
#End Region
#Region "ReportSummary1"
    Public ReportSummary1 As Stimulsoft.Report.Components.StiReportSummaryBand
    Public Panel2 As Stimulsoft.Report.Components.StiPanel
    Public Text33 As Stimulsoft.Report.Components.StiText
    Public Text34 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' The same kind of aggregates for the report summary, which prints once after the last data
    ''' row. There are eight of them, matching the eight numeric columns of the data band.
    ''' </summary>
    Public Text34_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text41 As Stimulsoft.Report.Components.StiText
    Public Text41_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text42 As Stimulsoft.Report.Components.StiText
    Public Text42_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text43 As Stimulsoft.Report.Components.StiText
    Public Text43_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text44 As Stimulsoft.Report.Components.StiText
    Public Text44_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text45 As Stimulsoft.Report.Components.StiText
    Public Text45_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text154 As Stimulsoft.Report.Components.StiText
    Public Text155 As Stimulsoft.Report.Components.StiText
    Public Text54 As Stimulsoft.Report.Components.StiText
    Public Text53 As Stimulsoft.Report.Components.StiText
    Public Text53_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text52 As Stimulsoft.Report.Components.StiText
    Public Text52_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
#End Region
    ''' <summary>
    ''' Vertical separators drawn across the header and data bands, anchored by the start and end
    ''' point primitives declared in the page header.
    ''' </summary>
    Public VerticalLine1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine6 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine8 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine11 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine13 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine3 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine4 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine7 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine9 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine10 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine12 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
#End Region
    Public Page1_Watermark As Stimulsoft.Report.Components.StiWatermark
    Public Lista_Balanta_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings


#End Region
#Region "DataSources"
    ''' <summary>
    ''' Typed data source. Every Data1 handler reads the current row through it (CONT, TOT,
    ''' DENUMIRE, DB_I, CR_I, DB_R, CR_R), so a handler only sees the row the engine is positioned
    ''' on at that moment.
    ''' </summary>
    Public wtbl As Lista_Balanata.wtblDataSource
#End Region

    ''' <summary>
    ''' InitializeComponent creates the bands and components referenced by the fields above. It must
    ''' run before any handler can use them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Fixed label; the value beside it is produced by Text55 from var_perioada.
    ''' </summary>
    Public Sub Text2__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "perioada"
    End Sub

    ''' <summary>
    ''' Company name in the title. var_densoc also appears in the Text56 footer line.
    ''' </summary>
    Public Sub Text46__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.var_densoc, True)
    End Sub

    Public Sub Text27__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.var_titlu, True)
    End Sub

    ''' <summary>
    ''' Prefixes the value with its label, so var_cf = "X" prints as "Cod fiscal : X".
    ''' </summary>
    Public Sub Text47__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cod fiscal : " + ToString(sender, Me.var_cf, True)
    End Sub

    Public Sub Text55__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.var_perioada, True)
    End Sub

    ''' <summary>
    ''' Hides this label when var_pcl is empty. VB's = treats Nothing as equal to "", so an
    ''' unassigned var_pcl hides it too. Setting Enabled to False is what removes the component from
    ''' the page.
    ''' </summary>
    Private Sub Text59_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.var_pcl = "" Then
            CType(sender, Components.IStiTextBrush).TextBrush = New StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Components.IStiBrush).Brush = New StiSolidBrush(System.Drawing.Color.Transparent)
            Components.StiConditionHelper.ApplyFont(sender, New Font("Arial", 8), Components.StiConditionPermissions.All)
            CType(sender, Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text59__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "punct de lucru :"
    End Sub

    ''' <summary>
    ''' Uses the same test as Text59_Conditions, so the label and the var_pcl value appear or
    ''' disappear together. Keep both tests in step if either one changes.
    ''' </summary>
    Private Sub Text60_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.var_pcl = "" Then
            CType(sender, Components.IStiTextBrush).TextBrush = New StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Components.IStiBrush).Brush = New StiSolidBrush(System.Drawing.Color.Transparent)
            Components.StiConditionHelper.ApplyFont(sender, New Font("Arial", 8), Components.StiConditionPermissions.All)
            CType(sender, Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text60__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.var_pcl, True)
    End Sub

    Public Sub Text1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.vAdresa, True)
    End Sub

    Public Sub Text12__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.vCapital, True)
    End Sub

    ''' <summary>
    ''' The "#%#" placeholder together with StoreToPrinted leaves this text to be resolved after
    ''' rendering, because TotalPageCount is only known once every page exists. Text50_GetValue_End
    ''' supplies the final text.
    ''' </summary>
    Public Sub Text50__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#pagina {PageNumber}/{TotalPageCount}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Builds the final counter from the current page number and the total, so page 3 of 7 reads
    ''' "pagina 3/7".
    ''' </summary>
    Public Function Text50_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim oValue As String = "pagina " + ToString(sender, Me.PageNumber, True) + "/" + ToString(sender, Me.TotalPageCount, True)
        Return oValue
    End Function

    ''' <summary>
    ''' Free text in the footer, taken unchanged from wSftExp.
    ''' </summary>
    Public Sub Text51__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.wSftExp, True)
    End Sub

    ''' <summary>
    ''' Joins three parameters with fixed spacing: varLA "A", var_densoc "B" and var_cf "C" give "A
    ''' B   cod fiscal : C".
    ''' </summary>
    Public Sub Text56__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.varLA, True) + "    " + ToString(sender, Me.var_densoc, True) + "   cod fiscal : " + ToString(sender, Me.var_cf, True)
    End Sub

    ''' <summary>
    ''' Fixed column captions. Among the header texts, only Text8 and Text20 take their text from
    ''' report fields.
    ''' </summary>
    Public Sub Text3__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Simbol"
    End Sub

    Public Sub Text4__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "DENUMIRE CONT"
    End Sub

    Public Sub Text6__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "RULAJ PRECEDENT"
    End Sub

    ''' <summary>
    ''' This column caption comes from WDENRULAJLN at run time, while its neighbours are fixed.
    ''' </summary>
    Public Sub Text8__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.WDENRULAJLN, True)
    End Sub

    Public Sub Text9__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL RULAJ"
    End Sub

    Public Sub Text11__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = " SOLD"
    End Sub

    Public Sub Text22__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cont"
    End Sub

    Public Sub Text5__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Simbol"
    End Sub

    Public Sub Text10__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cont"
    End Sub

    Public Sub Text7__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Debit"
    End Sub

    Public Sub Text23__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Credit"
    End Sub

    Public Sub Text24__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Debit"
    End Sub

    Public Sub Text25__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Debit"
    End Sub

    Public Sub Text26__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Debit"
    End Sub

    Public Sub Text28__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Credit"
    End Sub

    Public Sub Text29__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Credit"
    End Sub

    Public Sub Text30__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Credit"
    End Sub

    ''' <summary>
    ''' Prints w_dataOra in the page header, so it repeats on every page.
    ''' </summary>
    Public Sub Text20__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.w_dataOra, True)
    End Sub

    ''' <summary>
    ''' Group key is the first character of CONT, so "401" and "4111" both fall in group "4".
    ''' Sorting by CONT keeps each group's rows together. Substring(0, 1) needs CONT to have at
    ''' least one character and throws for an empty string or Nothing.
    ''' </summary>
    Public Sub GroupHeader1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        e.Value = Me.wtbl.CONT.Substring(0, 1)
    End Sub

    ''' <summary>
    ''' Only rows with TOT of zero or more reach the data band. Rows with a negative TOT get no
    ''' printed line.
    ''' </summary>
    Public Sub Data1__GetFilter(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiFilterEventArgs)
        e.Value = Me.wtbl.TOT >= 0
    End Sub

    ''' <summary>
    ''' Sort key for Data1 is the raw CONT, including any "TT". A total row is therefore placed by
    ''' its full stored text, not by the shortened code that txtCont displays.
    ''' </summary>
    Public Function GetData1_Sort1() As Object
        Dim result As Object = Me.wtbl.CONT
        Return result
    End Function

    ''' <summary>
    ''' For TOT = 1 rows the "TT" marker is removed from the displayed code, so "401TT" shows as
    ''' "401". Other rows show CONT unchanged. IIF evaluates both branches, so Replace runs on every
    ''' row, not only on total rows.
    ''' </summary>
    Public Sub txtCont__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIF(Me.wtbl.TOT = 1, Stimulsoft.Report.Dictionary.StiFunctionsStrings.Replace(Me.wtbl.CONT, "TT", ""), Me.wtbl.CONT), True)
    End Sub

    ''' <summary>
    ''' Total rows (TOT = 1) are drawn in bold Arial 8, black on a transparent background. This
    ''' block is repeated for each numeric cell of the row, so a style change must be made in every
    ''' copy. Enabled stays True, so the cell is restyled, not hidden.
    ''' </summary>
    Private Sub txtDencont_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.wtbl.TOT = 1 Then
            CType(sender, Components.IStiTextBrush).TextBrush = New StiSolidBrush(System.Drawing.Color.Black)
            CType(sender, Components.IStiBrush).Brush = New StiSolidBrush(System.Drawing.Color.Transparent)
            Components.StiConditionHelper.ApplyFont(sender, New Font("Arial", 8, System.Drawing.FontStyle.Bold), Components.StiConditionPermissions.All)
            CType(sender, Components.StiComponent).Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The name is uppercased for any TOT other than 0, not only for 1, while bold styling applies
    ''' only to TOT = 1. Both IIF branches are evaluated, so DENUMIRE.ToString().ToUpper() runs for
    ''' every row and DENUMIRE must not be Nothing.
    ''' </summary>
    Public Sub txtDencont__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIF(Me.wtbl.TOT = 0, Me.wtbl.DENUMIRE, Me.wtbl.DENUMIRE.ToString().ToUpper()), True)
    End Sub

    Private Sub Text13_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.wtbl.TOT = 1 Then
            CType(sender, Components.IStiTextBrush).TextBrush = New StiSolidBrush(System.Drawing.Color.Black)
            CType(sender, Components.IStiBrush).Brush = New StiSolidBrush(System.Drawing.Color.Transparent)
            Components.StiConditionHelper.ApplyFont(sender, New Font("Arial", 8, System.Drawing.FontStyle.Bold), Components.StiConditionPermissions.All)
            CType(sender, Components.StiComponent).Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Shows DB_I, passed through CheckExcelValue and then formatted with the Text13 component's
    ''' own TextFormat. The format is read from the field, not from sender.
    ''' </summary>
    Public Sub Text13__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text13.TextFormat.Format(CheckExcelValue(sender, Me.wtbl.DB_I))
    End Sub

    Private Sub Text14_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.wtbl.TOT = 1 Then
            CType(sender, Components.IStiTextBrush).TextBrush = New StiSolidBrush(System.Drawing.Color.Black)
            CType(sender, Components.IStiBrush).Brush = New StiSolidBrush(System.Drawing.Color.Transparent)
            Components.StiConditionHelper.ApplyFont(sender, New Font("Arial", 8, System.Drawing.FontStyle.Bold), Components.StiConditionPermissions.All)
            CType(sender, Components.StiComponent).Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Shows CR_I, handled the same way as Text13 but using Text14's format.
    ''' </summary>
    Public Sub Text14__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text14.TextFormat.Format(CheckExcelValue(sender, Me.wtbl.CR_I))
    End Sub

    Private Sub Text15_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.wtbl.TOT = 1 Then
            CType(sender, Components.IStiTextBrush).TextBrush = New StiSolidBrush(System.Drawing.Color.Black)
            CType(sender, Components.IStiBrush).Brush = New StiSolidBrush(System.Drawing.Color.Transparent)
            Components.StiConditionHelper.ApplyFont(sender, New Font("Arial", 8, System.Drawing.FontStyle.Bold), Components.StiConditionPermissions.All)
            CType(sender, Components.StiComponent).Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Shows DB_R, using Text15's format.
    ''' </summary>
    Public Sub Text15__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text15.TextFormat.Format(CheckExcelValue(sender, Me.wtbl.DB_R))
    End Sub

    Private Sub Text16_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.wtbl.TOT = 1 Then
            CType(sender, Components.IStiTextBrush).TextBrush = New StiSolidBrush(System.Drawing.Color.Black)
            CType(sender, Components.IStiBrush).Brush = New StiSolidBrush(System.Drawing.Color.Transparent)
            Components.StiConditionHelper.ApplyFont(sender, New Font("Arial", 8, System.Drawing.FontStyle.Bold), Components.StiConditionPermissions.All)
            CType(sender, Components.StiComponent).Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Shows CR_R, using Text16's format.
    ''' </summary>
    Public Sub Text16__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text16.TextFormat.Format(CheckExcelValue(sender, Me.wtbl.CR_R))
    End Sub

    ''' <summary>
    ''' Repeats the txtCont expression, so the code appears in a second column with the same TT
    ''' stripping. Keep both expressions identical.
    ''' </summary>
    Public Sub txtCont2__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIF(Me.wtbl.TOT = 1, Stimulsoft.Report.Dictionary.StiFunctionsStrings.Replace(Me.wtbl.CONT, "TT", ""), Me.wtbl.CONT), True)
    End Sub

    Private Sub Text18_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.wtbl.TOT = 1 Then
            CType(sender, Components.IStiTextBrush).TextBrush = New StiSolidBrush(System.Drawing.Color.Black)
            CType(sender, Components.IStiBrush).Brush = New StiSolidBrush(System.Drawing.Color.Transparent)
            Components.StiConditionHelper.ApplyFont(sender, New Font("Arial", 8, System.Drawing.FontStyle.Bold), Components.StiConditionPermissions.All)
            CType(sender, Components.StiComponent).Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Row debit sum DB_I + DB_R, for example 100 + 50 = 150.
    ''' </summary>
    Public Sub Text18__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text18.TextFormat.Format(CheckExcelValue(sender, Me.wtbl.DB_I + Me.wtbl.DB_R))
    End Sub

    Private Sub Text19_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.wtbl.TOT = 1 Then
            CType(sender, Components.IStiTextBrush).TextBrush = New StiSolidBrush(System.Drawing.Color.Black)
            CType(sender, Components.IStiBrush).Brush = New StiSolidBrush(System.Drawing.Color.Transparent)
            Components.StiConditionHelper.ApplyFont(sender, New Font("Arial", 8, System.Drawing.FontStyle.Bold), Components.StiConditionPermissions.All)
            CType(sender, Components.StiComponent).Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Row credit sum CR_I + CR_R, for example 30 + 70 = 100.
    ''' </summary>
    Public Sub Text19__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text19.TextFormat.Format(CheckExcelValue(sender, Me.wtbl.CR_I + Me.wtbl.CR_R))
    End Sub

    Private Sub Text31_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.wtbl.TOT = 1 Then
            CType(sender, Components.IStiTextBrush).TextBrush = New StiSolidBrush(System.Drawing.Color.Black)
            CType(sender, Components.IStiBrush).Brush = New StiSolidBrush(System.Drawing.Color.Transparent)
            Components.StiConditionHelper.ApplyFont(sender, New Font("Arial", 8, System.Drawing.FontStyle.Bold), Components.StiConditionPermissions.All)
            CType(sender, Components.StiComponent).Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Prints the excess of debits over credits, clipped at zero. Using the sums above, 150 − 100 =
    ''' 50 prints 50, while debits of 80 against credits of 100 give −20, which prints 0, and equal
    ''' sides also print 0. The difference is written twice inside IIF, once for the test and once
    ''' for the value, so both copies must change together.
    ''' </summary>
    Public Sub Text31__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text31.TextFormat.Format(CheckExcelValue(sender, IIF((Me.wtbl.DB_I + Me.wtbl.DB_R - (Me.wtbl.CR_I + Me.wtbl.CR_R)) > 0D, Me.wtbl.DB_I + Me.wtbl.DB_R - (Me.wtbl.CR_I + Me.wtbl.CR_R), 0D)))
    End Sub



End Class
