Imports System.Drawing.Printing
Imports System.ComponentModel
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Print
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Events
Imports Stimulsoft.Report.Styles

''' <summary>
''' Report class whose layout and event handlers are built in code by InitializeComponent.
''' NeedsCompiling is False, so the handlers below run as written here.
''' </summary>
Public Class Lista_Cl_Fr
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' These three values are registered as dictionary variables and start as "". The caller
    ''' sets them before rendering, otherwise the title lines print empty.
    ''' </summary>
    Public var_cf As String
    ''' <summary>
    ''' Read by Text2__GetValue and printed in 8 pt Arial at the top left of the title band, 4.39
    ''' inches wide, with Text6 directly below it.
    ''' </summary>
    Public var_densoc As String
    ''' <summary>
    ''' Read by Text7__GetValue and printed in bold 12 pt Arial, starting 1.92 inches from the left
    ''' of the title band.
    ''' </summary>
    Public varTit As String

    ''' <summary>
    ''' The single A4 page, 8.27 by 11.69 inches, that holds every band together with the frame and
    ''' grid lines drawn over the column captions.
    ''' </summary>
    Public Page1 As Stimulsoft.Report.Components.StiPage
    ''' <summary>
    ''' Printed ahead of the page header because Page1.TitleBeforeHeader is True.
    ''' </summary>
    Public ReportTitle1 As Stimulsoft.Report.Components.StiReportTitleBand
    Public Text7 As Stimulsoft.Report.Components.StiText
    Public Text2 As Stimulsoft.Report.Components.StiText
    Public Text6 As Stimulsoft.Report.Components.StiText
    Public Text12 As Stimulsoft.Report.Components.StiText
    Public Text13 As Stimulsoft.Report.Components.StiText
    Public PageFooter1 As Stimulsoft.Report.Components.StiPageFooterBand
    Public Text44 As Stimulsoft.Report.Components.StiText
    Public Text45 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Holds the column captions and the point primitives that anchor the frame and grid lines
    ''' inside the header.
    ''' </summary>
    Public PageHeader1 As Stimulsoft.Report.Components.StiPageHeaderBand
    Public Text3 As Stimulsoft.Report.Components.StiText
    Public Text4 As Stimulsoft.Report.Components.StiText
    Public Text5 As Stimulsoft.Report.Components.StiText
    Public Text23 As Stimulsoft.Report.Components.StiText
    Public Text61 As Stimulsoft.Report.Components.StiText
    Public Text18 As Stimulsoft.Report.Components.StiText
    Public Text10 As Stimulsoft.Report.Components.StiText
    Public Text11 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Each start and end pair below has the same ReferenceToGuid as one vertical line or as
    ''' Rectangle1. Pair 2 matches VerticalLine1 and runs at x 0.28 from 0 to 0.4. Changing a line's
    ''' Guid without changing its pair detaches it from the header.
    ''' </summary>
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
    ''' <summary>
    ''' Pair 1 matches Rectangle1's Guid. Its corners (0.04, 0) and (7.73, 0.41) agree with the
    ''' rectangle, since 0.04 + 7.69 = 7.73.
    ''' </summary>
    Public StartPointPrimitive1 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive14 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive14 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive1 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive7 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive7 As Stimulsoft.Report.Components.StiEndPointPrimitive
    ''' <summary>
    ''' Prints one band for each row of wtbl in the source order, because its Sort array is empty.
    ''' </summary>
    Public Data1 As Stimulsoft.Report.Components.StiDataBand
    Public Text8 As Stimulsoft.Report.Components.StiText
    Public Text9 As Stimulsoft.Report.Components.StiText
    Public Text24 As Stimulsoft.Report.Components.StiText
    Public Text19 As Stimulsoft.Report.Components.StiText
    Public Text64 As Stimulsoft.Report.Components.StiText
    Public Text1 As Stimulsoft.Report.Components.StiText
    Public Text27 As Stimulsoft.Report.Components.StiText
    Public Text14 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' A dashed rule at 0.38 inside each data band that separates one row from the next.
    ''' </summary>
    Public HorizontalLinePrimitive1 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    ''' <summary>
    ''' A child of Page1, not of PageHeader1, at y 1.25, which is the header's own top. Together
    ''' with the vertical lines it frames the captions.
    ''' </summary>
    Public Rectangle1 As Stimulsoft.Report.Components.StiRectanglePrimitive
    Public VerticalLine1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine3 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine4 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine5 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public Page1_Watermark As Stimulsoft.Report.Components.StiWatermark
    ''' <summary>
    ''' Created in InitializeComponent and assigned as the report's PrinterSettings.
    ''' </summary>
    Public Lista_Cl_Fr_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings
    'Connection
    Public wtbl As wtblDataSource

    Public Sub New()
        ' Every component field is Nothing until this call returns, and the GetValue handlers read
        ' those fields, for example Me.Text12.TextFormat.
        Me.InitializeComponent()
    End Sub


    ''' <summary>
    ''' Report title text, taken from varTit and printed once in the report title band.
    ''' </summary>
    Public Sub Text7__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, varTit, True)
    End Sub

    Public Sub Text2__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' When var_densoc is left at its initial "", this line prints nothing.
        e.Value = ToString(sender, var_densoc, True)
    End Sub

    Public Sub Text6__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Shown in a 1.4-inch box at offset 0.33, under the var_densoc line.
        e.Value = ToString(sender, var_cf, True)
    End Sub

    ''' <summary>
    ''' Print date, read when the title renders and shown as dd/MM/yyyy.
    ''' </summary>
    Public Sub Text12__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text12.TextFormat.Format(CheckExcelValue(sender, Today))
    End Sub

    ''' <summary>
    ''' Print time, read when the title renders and shown in the short time pattern "t".
    ''' </summary>
    Public Sub Text13__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Time is the current time of day. The box starts at 6.97, right where the date box ends
        ' (6.37 + 0.6).
        e.Value = Me.Text13.TextFormat.Format(CheckExcelValue(sender, Time))
    End Sub

    ''' <summary>
    ''' The footer text is only a placeholder while pages are rendered, because the total page
    ''' count is not known yet. StoreToPrinted keeps the value on each rendered page so the
    ''' EndRender handler can replace it later.
    ''' </summary>
    Public Sub Text44__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Each page keeps this literal text until the EndRender swap. The numbers that finally
        ' appear come from Text44_GetValue_End.
        e.Value = "#%#pagina {PageNumber} din {TotalPageCount}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Builds the final footer text for each page, for example "pagina 2 din 5" for page 2 of a
    ''' 5-page report.
    ''' </summary>
    Public Function Text44_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        ' PageNumber and TotalPageCount are read when the method runs. On the last page of a
        ' 3-page report the result is "pagina 3 din 3". The sender is passed as Object, the same
        ' way the event handlers pass it.
        Dim aaa As String = "pagina " + ToString(CType(sender, Object), PageNumber, True) + " din " + ToString(CType(sender, Object), TotalPageCount, True)
        Return aaa
    End Function

    Public Sub Text45__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The trailing CR LF adds an empty second line inside a box that is only 0.15 high.
        e.Value = "(c) Sample Company S.R.L.   www.sample-company.example" + ControlChars.Cr + ControlChars.Lf
    End Sub


    Public Sub Text3__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Caption for the Text8 row numbers. Text3 has wrapping switched on, so the text can break
        ' inside its 0.2-inch width.
        e.Value = "Nr.crt"
    End Sub

    Public Sub Text4__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Caption over the name column, which spans from the line at 0.58 to the line at 3.12.
        e.Value = "Denumire"
    End Sub

    Public Sub Text5__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Caption over the Text9 ID column, which lies between the lines at 0.28 and 0.58.
        e.Value = "Id"
    End Sub

    ''' <summary>
    ''' The CR LF splits the header over two lines to fit the narrow expiry-date column.
    ''' </summary>
    Public Sub Text23__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Data" + ControlChars.Cr + ControlChars.Lf + "expirarii"
    End Sub

    Public Sub Text61__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Centred over the Text24 column, which runs from 3.12 to 4.17.
        e.Value = "Localitate"
    End Sub

    Public Sub Text18__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Caption over the Text64 column, which starts at the line at 5.03.
        e.Value = "Masina"
    End Sub

    Public Sub Text10__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Caption over the Text19 column, which lies between the lines at 4.18 and 5.03.
        e.Value = "Telefon"
    End Sub

    ''' <summary>
    ''' This header is drawn rotated by 90 degrees, because its column is only 0.2 wide.
    ''' </summary>
    Public Sub Text11__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The last Data1 text ends at 7.43 (Text27 at 6.77 + 0.66). Nothing in the rows reaches
        ' past the line at 7.47, so this column prints blank.
        e.Value = "Sunat"
    End Sub


    ''' <summary>
    ''' Line is the running row number within the data band, starting at 1. The third client row
    ''' prints as "3.".
    ''' </summary>
    Public Sub Text8__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Line, True) + "."
    End Sub

    ''' <summary>
    ''' Client ID from the current row, formatted through Text9's number format.
    ''' </summary>
    Public Sub Text9__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' wtbl.ID has already been converted to Long before the number format is applied.
        e.Value = Me.Text9.TextFormat.Format(CheckExcelValue(sender, Me.wtbl.ID))
    End Sub

    Public Sub Text24__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text24.TextFormat.Format(CheckExcelValue(sender, Me.wtbl.LOCALITATE))
    End Sub

    Public Sub Text19__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' TELEFON has no TextFormat, so the string prints exactly as read.
        e.Value = ToString(sender, Me.wtbl.TELEFON, True)
    End Sub

    Public Sub Text64__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' INFMASIN fills a 1.72-inch box from 5.03 to 6.75, which ends just before the line at
        ' 6.76.
        e.Value = ToString(sender, Me.wtbl.INFMASIN, True)
    End Sub

    Public Sub Text1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' DENUMIRE prints in bold 8 pt. At 2.53 inches it is the widest field in the row.
        e.Value = ToString(sender, Me.wtbl.DENUMIRE, True)
    End Sub

    ''' <summary>
    ''' Expiry date of the current row, shown as dd/MM/yyyy.
    ''' </summary>
    Public Sub Text27__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The date prints in bold 8.25 pt inside the 0.66-inch column under the two-line caption.
        e.Value = Me.Text27.TextFormat.Format(CheckExcelValue(sender, Me.wtbl.DATEXPIR))
    End Sub

    ''' <summary>
    ''' BeforePrint handler for the celebration line, run for every data row. An empty SARB
    ''' disables the component, so no "Sarbatorit in" line is printed for that row. The colour,
    ''' font and border settings have no visible effect once Enabled is False.
    ''' </summary>
    Private Sub Text14_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Condition_Result As Boolean

        ' An empty SARB has length 0 and sets the flag. A SARB of "ab" gives 2, so Text14 keeps
        ' the style set in InitializeComponent.
        Condition_Result = (Stimulsoft.Report.Dictionary.StiFunctionsStrings.Length(Me.wtbl.SARB) = 0)
        If Condition_Result Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            ' This assignment is what hides the line. The four assignments above it only restyle
            ' the component.
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Wraps the SARB text in a fixed phrase. For a SARB value of "X" the line reads
    ''' "Sarbatorit in X !".
    ''' </summary>
    Public Sub Text14__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        ' With an empty SARB this would build "Sarbatorit in  !" with two spaces. The BeforePrint
        ' handler disables Text14 in that case.
        e.Value = Me.Text14.TextFormat.Format(CheckExcelValue(sender, "Sarbatorit in " + Me.wtbl.SARB + " !"))
    End Sub


    ''' <summary>
    ''' This runs once rendering is complete, when TotalPageCount is final. It swaps the
    ''' footer's text for Text44_GetValue_End. Without this swap the footer would show the raw
    ''' placeholder.
    ''' </summary>
    Public Sub Lista_Cl_FrWordsToEnd__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        ' SetText hands over the method itself, not a string, so Text44_GetValue_End is called
        ' later with the component as its sender.
        Me.Text44.SetText(AddressOf Text44_GetValue_End)
    End Sub

    'Component Initialization

    Private Sub InitializeComponent()
        Me.wtbl = New Lista_Cl_Fr.wtblDataSource()
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_cf", "var_cf", "", GetType(System.String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_densoc", "var_densoc", "", GetType(System.String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "varTit", "varTit", "", GetType(System.String), "", False, False, False))
        Me.NeedsCompiling = False
        Me.var_cf = ""
        Me.var_densoc = ""
        Me.varTit = ""
        Me.EngineVersion = Stimulsoft.Report.Engine.StiEngineVersion.EngineV2
        Me.PreviewSettings = 30281823
        Me.ReferencedAssemblies = New String() {"System.Dll", "System.Drawing.Dll", "System.Windows.Forms.Dll", "System.Data.Dll", "System.Xml.Dll", "Stimulsoft.Controls.Dll", "Stimulsoft.Base.Dll", "Stimulsoft.Report.Dll"}
        Me.ReportAlias = "Lista Cl/Fr"
        Me.ReportChanged = New DateTime(2013, 3, 21, 8, 59, 41, 734)
        Me.ReportCreated = New DateTime(2008, 12, 19, 13, 2, 38, 0)
        Me.ReportFile = "D:\b_teh\gestiune_app\reports\lexpitp.mrt"
        Me.ReportGuid = "17ed49d3e2e14e2694de64e9ae1a7154"
        Me.ReportName = "Lista Cl/Fr"
        Me.ReportUnit = Stimulsoft.Report.StiReportUnitType.Inches
        Me.ReportVersion = "2011.1.904"
        Me.ScriptLanguage = Stimulsoft.Report.StiReportLanguageType.VB
        Me.Page1 = New Stimulsoft.Report.Components.StiPage
        Me.Page1.Guid = "fe8ef520d51d44598185d65f0518b118"
        Me.Page1.Name = "Page1"
        Me.Page1.PageHeight = 11.69
        Me.Page1.PageWidth = 8.27
        Me.Page1.PaperSize = System.Drawing.Printing.PaperKind.A4
        Me.Page1.TitleBeforeHeader = True
        Me.Page1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 2, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Page1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.ReportTitle1 = New Stimulsoft.Report.Components.StiReportTitleBand
        Me.ReportTitle1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0.15, 7.79, 0.8)
        Me.ReportTitle1.Name = "ReportTitle1"
        Me.ReportTitle1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.ReportTitle1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text7 = New Stimulsoft.Report.Components.StiText
        Me.Text7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.92, 0.49, 4.11, 0.2)
        Me.Text7.Name = "Text7"
        AddHandler Me.Text7.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text7__GetValue)
        Me.Text7.Type = StiSystemTextType.Expression
        Me.Text7.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text7.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Text7.Guid = Nothing
        Me.Text7.Interaction = Nothing
        Me.Text7.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text7.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text7.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text2 = New Stimulsoft.Report.Components.StiText
        Me.Text2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.03, 0.13, 4.39, 0.2)
        Me.Text2.Name = "Text2"
        AddHandler Me.Text2.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text2__GetValue)
        Me.Text2.Type = StiSystemTextType.Expression
        Me.Text2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text2.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text2.Guid = Nothing
        Me.Text2.Interaction = Nothing
        Me.Text2.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text2.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text2.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text6 = New Stimulsoft.Report.Components.StiText
        Me.Text6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.03, 0.33, 1.4, 0.2)
        Me.Text6.Guid = "a04859f8d6044dec8abbfe2e102178f2"
        Me.Text6.Name = "Text6"
        AddHandler Me.Text6.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text6__GetValue)
        Me.Text6.Type = StiSystemTextType.Expression
        Me.Text6.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text6.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text6.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text6.Interaction = Nothing
        Me.Text6.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text6.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text6.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text12 = New Stimulsoft.Report.Components.StiText
        Me.Text12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.37, 0.57, 0.6, 0.2)
        Me.Text12.Guid = "1a359197602841a29dbd799c4b3fbc01"
        Me.Text12.Name = "Text12"
        AddHandler Me.Text12.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text12__GetValue)
        Me.Text12.Type = StiSystemTextType.Expression
        Me.Text12.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text12.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text12.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text12.Interaction = Nothing
        Me.Text12.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text12.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text12.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiDateFormatService("dd/MM/yyyy", " ")
        Me.Text12.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text13 = New Stimulsoft.Report.Components.StiText
        Me.Text13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.97, 0.57, 0.8, 0.2)
        Me.Text13.Guid = "0c32ee460404402badea647c3455495d"
        Me.Text13.Name = "Text13"
        AddHandler Me.Text13.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text13__GetValue)
        Me.Text13.Type = StiSystemTextType.SystemVariables
        Me.Text13.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text13.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text13.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text13.Interaction = Nothing
        Me.Text13.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text13.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text13.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiTimeFormatService("t")
        Me.Text13.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.ReportTitle1.Guid = Nothing
        Me.ReportTitle1.Interaction = Nothing
        Me.PageFooter1 = New Stimulsoft.Report.Components.StiPageFooterBand
        Me.PageFooter1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 11.14, 7.79, 0.15)
        Me.PageFooter1.Name = "PageFooter1"
        Me.PageFooter1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.PageFooter1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text44 = New Stimulsoft.Report.Components.StiText
        Me.Text44.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.45, -0.02, 2.05, 0.2)
        Me.Text44.Name = "Text44"
        AddHandler Me.Text44.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text44__GetValue)
        Me.Text44.Type = StiSystemTextType.Expression
        Me.Text44.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text44.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text44.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Text44.Guid = Nothing
        Me.Text44.Interaction = Nothing
        Me.Text44.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text44.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text44.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text45 = New Stimulsoft.Report.Components.StiText
        Me.Text45.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.5, -0.02, 2.05, 0.15)
        Me.Text45.Name = "Text45"
        AddHandler Me.Text45.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text45__GetValue)
        Me.Text45.Type = StiSystemTextType.Expression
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
        Me.PageHeader1 = New Stimulsoft.Report.Components.StiPageHeaderBand
        Me.PageHeader1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 1.25, 7.79, 0.43)
        Me.PageHeader1.Name = "PageHeader1"
        Me.PageHeader1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.PageHeader1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text3 = New Stimulsoft.Report.Components.StiText
        Me.Text3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.07, 0.02, 0.2, 0.3)
        Me.Text3.Name = "Text3"
        AddHandler Me.Text3.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text3__GetValue)
        Me.Text3.Type = StiSystemTextType.Expression
        Me.Text3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text3.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text3.Guid = Nothing
        Me.Text3.Interaction = Nothing
        Me.Text3.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text3.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text3.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text4 = New Stimulsoft.Report.Components.StiText
        Me.Text4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.15, 0.06, 1.4, 0.2)
        Me.Text4.Name = "Text4"
        AddHandler Me.Text4.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text4__GetValue)
        Me.Text4.Type = StiSystemTextType.Expression
        Me.Text4.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text4.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text4.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text4.Guid = Nothing
        Me.Text4.Interaction = Nothing
        Me.Text4.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text4.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text4.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text5 = New Stimulsoft.Report.Components.StiText
        Me.Text5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.37, 0.06, 0.19, 0.2)
        Me.Text5.Name = "Text5"
        AddHandler Me.Text5.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text5__GetValue)
        Me.Text5.Type = StiSystemTextType.Expression
        Me.Text5.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text5.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text5.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text5.Guid = Nothing
        Me.Text5.Interaction = Nothing
        Me.Text5.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text5.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text5.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text23 = New Stimulsoft.Report.Components.StiText
        Me.Text23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.81, 0.05, 0.63, 0.27)
        Me.Text23.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text23.Name = "Text23"
        AddHandler Me.Text23.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text23__GetValue)
        Me.Text23.Type = StiSystemTextType.Expression
        Me.Text23.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text23.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text23.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text23.Guid = Nothing
        Me.Text23.Interaction = Nothing
        Me.Text23.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text23.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text23.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text61 = New Stimulsoft.Report.Components.StiText
        Me.Text61.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.32, 0.06, 0.65, 0.2)
        Me.Text61.Guid = "aafb6cbc34994f79959f8c2fd2e1b184"
        Me.Text61.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text61.Name = "Text61"
        AddHandler Me.Text61.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text61__GetValue)
        Me.Text61.Type = StiSystemTextType.Expression
        Me.Text61.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text61.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text61.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text61.Interaction = Nothing
        Me.Text61.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text61.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text61.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text18 = New Stimulsoft.Report.Components.StiText
        Me.Text18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.59, 0.06, 0.47, 0.2)
        Me.Text18.Name = "Text18"
        AddHandler Me.Text18.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text18__GetValue)
        Me.Text18.Type = StiSystemTextType.Expression
        Me.Text18.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text18.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text18.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text18.Guid = Nothing
        Me.Text18.Interaction = Nothing
        Me.Text18.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text18.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text18.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text10 = New Stimulsoft.Report.Components.StiText
        Me.Text10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.38, 0.06, 0.47, 0.2)
        Me.Text10.Guid = "2237b99eb2aa4d099948d5743c38e85f"
        Me.Text10.Name = "Text10"
        AddHandler Me.Text10.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text10__GetValue)
        Me.Text10.Type = StiSystemTextType.Expression
        Me.Text10.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text10.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text10.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text10.Interaction = Nothing
        Me.Text10.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text10.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text10.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text11 = New Stimulsoft.Report.Components.StiText
        Me.Text11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.51, 0.02, 0.2, 0.34)
        Me.Text11.Guid = "4d37808404c742f4b9625e906c2f019d"
        Me.Text11.Name = "Text11"
        AddHandler Me.Text11.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text11__GetValue)
        Me.Text11.Type = StiSystemTextType.Expression
        Me.Text11.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text11.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text11.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text11.Interaction = Nothing
        Me.Text11.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text11.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text11.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 90, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.StartPointPrimitive2 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.28, 0, 0, 0)
        Me.StartPointPrimitive2.Name = "StartPointPrimitive2"
        Me.StartPointPrimitive2.ReferenceToGuid = "07a74cb43ab84eb8b10f28df275cb1cf"
        Me.StartPointPrimitive2.Guid = Nothing
        Me.StartPointPrimitive2.Interaction = Nothing
        Me.EndPointPrimitive2 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.28, 0.4, 0, 0)
        Me.EndPointPrimitive2.Name = "EndPointPrimitive2"
        Me.EndPointPrimitive2.ReferenceToGuid = "07a74cb43ab84eb8b10f28df275cb1cf"
        Me.EndPointPrimitive2.Guid = Nothing
        Me.EndPointPrimitive2.Interaction = Nothing
        Me.StartPointPrimitive3 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.58, 0.01, 0, 0)
        Me.StartPointPrimitive3.Name = "StartPointPrimitive3"
        Me.StartPointPrimitive3.ReferenceToGuid = "c0d69983bfcc4ec9b6b09f4857bbbc00"
        Me.StartPointPrimitive3.Guid = Nothing
        Me.StartPointPrimitive3.Interaction = Nothing
        Me.EndPointPrimitive3 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.58, 0.41, 0, 0)
        Me.EndPointPrimitive3.Name = "EndPointPrimitive3"
        Me.EndPointPrimitive3.ReferenceToGuid = "c0d69983bfcc4ec9b6b09f4857bbbc00"
        Me.EndPointPrimitive3.Guid = Nothing
        Me.EndPointPrimitive3.Interaction = Nothing
        Me.StartPointPrimitive4 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.12, 0, 0, 0)
        Me.StartPointPrimitive4.Name = "StartPointPrimitive4"
        Me.StartPointPrimitive4.ReferenceToGuid = "41679477599b4903b65bb60d68a12147"
        Me.StartPointPrimitive4.Guid = Nothing
        Me.StartPointPrimitive4.Interaction = Nothing
        Me.EndPointPrimitive4 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.12, 0.4, 0, 0)
        Me.EndPointPrimitive4.Name = "EndPointPrimitive4"
        Me.EndPointPrimitive4.ReferenceToGuid = "41679477599b4903b65bb60d68a12147"
        Me.EndPointPrimitive4.Guid = Nothing
        Me.EndPointPrimitive4.Interaction = Nothing
        Me.StartPointPrimitive5 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.18, 0, 0, 0)
        Me.StartPointPrimitive5.Name = "StartPointPrimitive5"
        Me.StartPointPrimitive5.ReferenceToGuid = "248b18534e174e8e9d0a3fed1a3b5c30"
        Me.StartPointPrimitive5.Guid = Nothing
        Me.StartPointPrimitive5.Interaction = Nothing
        Me.EndPointPrimitive5 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.18, 0.4, 0, 0)
        Me.EndPointPrimitive5.Name = "EndPointPrimitive5"
        Me.EndPointPrimitive5.ReferenceToGuid = "248b18534e174e8e9d0a3fed1a3b5c30"
        Me.EndPointPrimitive5.Guid = Nothing
        Me.EndPointPrimitive5.Interaction = Nothing
        Me.StartPointPrimitive6 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.76, 0.01, 0, 0)
        Me.StartPointPrimitive6.Name = "StartPointPrimitive6"
        Me.StartPointPrimitive6.ReferenceToGuid = "5f6284078b3445adacfc455d4862e115"
        Me.StartPointPrimitive6.Guid = Nothing
        Me.StartPointPrimitive6.Interaction = Nothing
        Me.EndPointPrimitive6 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.76, 0.41, 0, 0)
        Me.EndPointPrimitive6.Name = "EndPointPrimitive6"
        Me.EndPointPrimitive6.ReferenceToGuid = "5f6284078b3445adacfc455d4862e115"
        Me.EndPointPrimitive6.Guid = Nothing
        Me.EndPointPrimitive6.Interaction = Nothing
        Me.StartPointPrimitive1 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.04, 0, 0, 0)
        Me.StartPointPrimitive1.Name = "StartPointPrimitive1"
        Me.StartPointPrimitive1.ReferenceToGuid = "6550361ca6ea421a9fcd85417bd59bfa"
        Me.StartPointPrimitive1.Guid = Nothing
        Me.StartPointPrimitive1.Interaction = Nothing
        Me.StartPointPrimitive14 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.03, 0.01, 0, 0)
        Me.StartPointPrimitive14.Name = "StartPointPrimitive14"
        Me.StartPointPrimitive14.ReferenceToGuid = "d26974e12ede4239bf00cadf23c0cc9b"
        Me.StartPointPrimitive14.Guid = Nothing
        Me.StartPointPrimitive14.Interaction = Nothing
        Me.EndPointPrimitive14 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.03, 0.41, 0, 0)
        Me.EndPointPrimitive14.Name = "EndPointPrimitive14"
        Me.EndPointPrimitive14.ReferenceToGuid = "d26974e12ede4239bf00cadf23c0cc9b"
        Me.EndPointPrimitive14.Guid = Nothing
        Me.EndPointPrimitive14.Interaction = Nothing
        Me.EndPointPrimitive1 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.73, 0.41, 0, 0)
        Me.EndPointPrimitive1.Name = "EndPointPrimitive1"
        Me.EndPointPrimitive1.ReferenceToGuid = "6550361ca6ea421a9fcd85417bd59bfa"
        Me.EndPointPrimitive1.Guid = Nothing
        Me.EndPointPrimitive1.Interaction = Nothing
        Me.StartPointPrimitive7 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.47, 0, 0, 0)
        Me.StartPointPrimitive7.Name = "StartPointPrimitive7"
        Me.StartPointPrimitive7.ReferenceToGuid = "be3375ec35c647129af16e30a0103897"
        Me.StartPointPrimitive7.Guid = Nothing
        Me.StartPointPrimitive7.Interaction = Nothing
        Me.EndPointPrimitive7 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.47, 0.4, 0, 0)
        Me.EndPointPrimitive7.Name = "EndPointPrimitive7"
        Me.EndPointPrimitive7.ReferenceToGuid = "be3375ec35c647129af16e30a0103897"
        Me.EndPointPrimitive7.Guid = Nothing
        Me.EndPointPrimitive7.Interaction = Nothing
        Me.PageHeader1.Guid = Nothing
        Me.PageHeader1.Interaction = Nothing
        Me.Data1 = New Stimulsoft.Report.Components.StiDataBand
        Me.Data1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 1.98, 7.79, 0.42)
        Me.Data1.DataSourceName = "wtbl"
        Me.Data1.Name = "Data1"
        Me.Data1.Sort = New String(-1) {}
        Me.Data1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Data1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Data1.BusinessObjectGuid = Nothing
        Me.Text8 = New Stimulsoft.Report.Components.StiText
        Me.Text8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.01, 0.01, 0.24, 0.2)
        Me.Text8.Name = "Text8"
        AddHandler Me.Text8.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text8__GetValue)
        Me.Text8.Type = StiSystemTextType.Expression
        Me.Text8.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text8.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text8.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text8.Guid = Nothing
        Me.Text8.Interaction = Nothing
        Me.Text8.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text8.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text8.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text9 = New Stimulsoft.Report.Components.StiText
        Me.Text9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.26, 0.01, 0.32, 0.2)
        Me.Text9.Name = "Text9"
        AddHandler Me.Text9.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text9__GetValue)
        Me.Text9.Type = StiSystemTextType.DataColumn
        Me.Text9.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text9.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text9.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text9.Guid = Nothing
        Me.Text9.Interaction = Nothing
        Me.Text9.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text9.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text9.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, False, False, " ")
        Me.Text9.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text24 = New Stimulsoft.Report.Components.StiText
        Me.Text24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.12, 0.01, 1.05, 0.2)
        Me.Text24.Name = "Text24"
        AddHandler Me.Text24.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text24__GetValue)
        Me.Text24.Type = StiSystemTextType.DataColumn
        Me.Text24.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text24.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text24.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text24.Guid = Nothing
        Me.Text24.Interaction = Nothing
        Me.Text24.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text24.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text24.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 3, "", 3, True, False, " ")
        Me.Text24.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text19 = New Stimulsoft.Report.Components.StiText
        Me.Text19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.18, 0.01, 0.86, 0.2)
        Me.Text19.Name = "Text19"
        AddHandler Me.Text19.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text19__GetValue)
        Me.Text19.Type = StiSystemTextType.DataColumn
        Me.Text19.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text19.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text19.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text19.Guid = Nothing
        Me.Text19.Interaction = Nothing
        Me.Text19.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text19.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text19.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text64 = New Stimulsoft.Report.Components.StiText
        Me.Text64.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.03, 0.01, 1.72, 0.2)
        Me.Text64.Guid = "f4e1b205deb0429e9b71da58de243cb7"
        Me.Text64.Name = "Text64"
        AddHandler Me.Text64.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text64__GetValue)
        Me.Text64.Type = StiSystemTextType.Expression
        Me.Text64.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text64.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text64.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text64.Interaction = Nothing
        Me.Text64.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text64.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text64.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text1 = New Stimulsoft.Report.Components.StiText
        Me.Text1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.58, 0.01, 2.53, 0.2)
        Me.Text1.Name = "Text1"
        AddHandler Me.Text1.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text1__GetValue)
        Me.Text1.Type = StiSystemTextType.DataColumn
        Me.Text1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text1.Guid = Nothing
        Me.Text1.Interaction = Nothing
        Me.Text1.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text1.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text1.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text27 = New Stimulsoft.Report.Components.StiText
        Me.Text27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.77, 0.01, 0.66, 0.2)
        Me.Text27.Name = "Text27"
        AddHandler Me.Text27.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text27__GetValue)
        Me.Text27.Type = StiSystemTextType.DataColumn
        Me.Text27.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text27.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text27.Guid = Nothing
        Me.Text27.Interaction = Nothing
        Me.Text27.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text27.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text27.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiDateFormatService("dd/MM/yyyy", " ")
        Me.Text27.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text14 = New Stimulsoft.Report.Components.StiText
        Me.Text14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.91, 0.21, 1.78, 0.16)
        AddHandler Me.Text14.BeforePrint, New System.EventHandler(AddressOf Me.Text14_Conditions)
        Me.Text14.Guid = "ca407b77ce70424bad3476aacaebaa0f"
        Me.Text14.Name = "Text14"
        AddHandler Me.Text14.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text14__GetValue)
        Me.Text14.Type = StiSystemTextType.Expression
        Me.Text14.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text14.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text14.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text14.Interaction = Nothing
        Me.Text14.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text14.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text14.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 3, "", 3, True, False, " ")
        Me.Text14.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.HorizontalLinePrimitive1 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.01, 0.38, 7.77, 0.01)
        Me.HorizontalLinePrimitive1.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive1.Name = "HorizontalLinePrimitive1"
        Me.HorizontalLinePrimitive1.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dash
        Me.HorizontalLinePrimitive1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive1.Guid = Nothing
        Me.HorizontalLinePrimitive1.Interaction = Nothing
        Me.HorizontalLinePrimitive1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.Data1.DataRelationName = Nothing
        Me.Data1.Guid = Nothing
        Me.Data1.Interaction = Nothing
        Me.Data1.MasterComponent = Nothing
        Me.Rectangle1 = New Stimulsoft.Report.Components.StiRectanglePrimitive
        Me.Rectangle1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.04, 1.25, 7.69, 0.41)
        Me.Rectangle1.Color = System.Drawing.Color.Black
        Me.Rectangle1.Guid = "6550361ca6ea421a9fcd85417bd59bfa"
        Me.Rectangle1.Name = "Rectangle1"
        Me.Rectangle1.Interaction = Nothing
        Me.VerticalLine1 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.28, 1.25, 0.01, 0.4)
        Me.VerticalLine1.Color = System.Drawing.Color.Black
        Me.VerticalLine1.Guid = "07a74cb43ab84eb8b10f28df275cb1cf"
        Me.VerticalLine1.Name = "VerticalLine1"
        Me.VerticalLine1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine1.Interaction = Nothing
        Me.VerticalLine1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine2 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.58, 1.26, 0.01, 0.4)
        Me.VerticalLine2.Color = System.Drawing.Color.Black
        Me.VerticalLine2.Guid = "c0d69983bfcc4ec9b6b09f4857bbbc00"
        Me.VerticalLine2.Name = "VerticalLine2"
        Me.VerticalLine2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine2.Interaction = Nothing
        Me.VerticalLine2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine3 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.12, 1.25, 0.01, 0.4)
        Me.VerticalLine3.Color = System.Drawing.Color.Black
        Me.VerticalLine3.Guid = "41679477599b4903b65bb60d68a12147"
        Me.VerticalLine3.Name = "VerticalLine3"
        Me.VerticalLine3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine3.Interaction = Nothing
        Me.VerticalLine3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine4 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.18, 1.25, 0.01, 0.4)
        Me.VerticalLine4.Color = System.Drawing.Color.Black
        Me.VerticalLine4.Guid = "248b18534e174e8e9d0a3fed1a3b5c30"
        Me.VerticalLine4.Name = "VerticalLine4"
        Me.VerticalLine4.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine4.Interaction = Nothing
        Me.VerticalLine4.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine5 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.76, 1.26, 0.01, 0.4)
        Me.VerticalLine5.Color = System.Drawing.Color.Black
        Me.VerticalLine5.Guid = "5f6284078b3445adacfc455d4862e115"
        Me.VerticalLine5.Name = "VerticalLine5"
        Me.VerticalLine5.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine5.Interaction = Nothing
        Me.VerticalLine5.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive2 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.03, 1.26, 0.01, 0.4)
        Me.VerticalLinePrimitive2.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive2.Guid = "d26974e12ede4239bf00cadf23c0cc9b"
        Me.VerticalLinePrimitive2.Name = "VerticalLinePrimitive2"
        Me.VerticalLinePrimitive2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive2.Interaction = Nothing
        Me.VerticalLinePrimitive2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive1 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.47, 1.25, 0.01, 0.4)
        Me.VerticalLinePrimitive1.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive1.Guid = "be3375ec35c647129af16e30a0103897"
        Me.VerticalLinePrimitive1.Name = "VerticalLinePrimitive1"
        Me.VerticalLinePrimitive1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive1.Interaction = Nothing
        Me.VerticalLinePrimitive1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.Page1.ExcelSheetValue = Nothing
        Me.Page1.Interaction = Nothing
        Me.Page1.Margins = New Stimulsoft.Report.Components.StiMargins(0.39, 0.09, 0.01, 0.39)
        Me.Page1_Watermark = New Stimulsoft.Report.Components.StiWatermark
        Me.Page1_Watermark.ShowBehind = True
        Me.Page1_Watermark.Font = New System.Drawing.Font("Arial", 50.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Page1_Watermark.Image = Nothing
        Me.Page1_Watermark.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer)))
        Me.Lista_Cl_Fr_PrinterSettings = New Stimulsoft.Report.Print.StiPrinterSettings
        Me.PrinterSettings = Me.Lista_Cl_Fr_PrinterSettings
        Me.Page1.Report = CType(Me, Stimulsoft.Report.StiReport)
        Me.Page1.Watermark = Me.Page1_Watermark
        Me.ReportTitle1.Page = Me.Page1
        Me.ReportTitle1.Parent = Me.Page1
        Me.Text7.Page = Me.Page1
        Me.Text7.Parent = Me.ReportTitle1
        Me.Text2.Page = Me.Page1
        Me.Text2.Parent = Me.ReportTitle1
        Me.Text6.Page = Me.Page1
        Me.Text6.Parent = Me.ReportTitle1
        Me.Text12.Page = Me.Page1
        Me.Text12.Parent = Me.ReportTitle1
        Me.Text13.Page = Me.Page1
        Me.Text13.Parent = Me.ReportTitle1
        Me.PageFooter1.Page = Me.Page1
        Me.PageFooter1.Parent = Me.Page1
        Me.Text44.Page = Me.Page1
        Me.Text44.Parent = Me.PageFooter1
        Me.Text45.Page = Me.Page1
        Me.Text45.Parent = Me.PageFooter1
        Me.PageHeader1.Page = Me.Page1
        Me.PageHeader1.Parent = Me.Page1
        Me.Text3.Page = Me.Page1
        Me.Text3.Parent = Me.PageHeader1
        Me.Text4.Page = Me.Page1
        Me.Text4.Parent = Me.PageHeader1
        Me.Text5.Page = Me.Page1
        Me.Text5.Parent = Me.PageHeader1
        Me.Text23.Page = Me.Page1
        Me.Text23.Parent = Me.PageHeader1
        Me.Text61.Page = Me.Page1
        Me.Text61.Parent = Me.PageHeader1
        Me.Text18.Page = Me.Page1
        Me.Text18.Parent = Me.PageHeader1
        Me.Text10.Page = Me.Page1
        Me.Text10.Parent = Me.PageHeader1
        Me.Text11.Page = Me.Page1
        Me.Text11.Parent = Me.PageHeader1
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
        Me.StartPointPrimitive1.Page = Me.Page1
        Me.StartPointPrimitive1.Parent = Me.PageHeader1
        Me.StartPointPrimitive14.Page = Me.Page1
        Me.StartPointPrimitive14.Parent = Me.PageHeader1
        Me.EndPointPrimitive14.Page = Me.Page1
        Me.EndPointPrimitive14.Parent = Me.PageHeader1
        Me.EndPointPrimitive1.Page = Me.Page1
        Me.EndPointPrimitive1.Parent = Me.PageHeader1
        Me.StartPointPrimitive7.Page = Me.Page1
        Me.StartPointPrimitive7.Parent = Me.PageHeader1
        Me.EndPointPrimitive7.Page = Me.Page1
        Me.EndPointPrimitive7.Parent = Me.PageHeader1
        Me.Data1.Page = Me.Page1
        Me.Data1.Parent = Me.Page1
        Me.Text8.Page = Me.Page1
        Me.Text8.Parent = Me.Data1
        Me.Text9.Page = Me.Page1
        Me.Text9.Parent = Me.Data1
        Me.Text24.Page = Me.Page1
        Me.Text24.Parent = Me.Data1
        Me.Text19.Page = Me.Page1
        Me.Text19.Parent = Me.Data1
        Me.Text64.Page = Me.Page1
        Me.Text64.Parent = Me.Data1
        Me.Text1.Page = Me.Page1
        Me.Text1.Parent = Me.Data1
        Me.Text27.Page = Me.Page1
        Me.Text27.Parent = Me.Data1
        Me.Text14.Page = Me.Page1
        Me.Text14.Parent = Me.Data1
        Me.HorizontalLinePrimitive1.Page = Me.Page1
        Me.HorizontalLinePrimitive1.Parent = Me.Data1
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
        Me.VerticalLinePrimitive2.Page = Me.Page1
        Me.VerticalLinePrimitive2.Parent = Me.Page1
        Me.VerticalLinePrimitive1.Page = Me.Page1
        Me.VerticalLinePrimitive1.Parent = Me.Page1
        AddHandler Me.EndRender, New System.EventHandler(AddressOf Me.Lista_Cl_FrWordsToEnd__EndRender)
        Me.ReportTitle1.Components.Clear()
        Me.ReportTitle1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text7, Me.Text2, Me.Text6, Me.Text12, Me.Text13})
        Me.PageFooter1.Components.Clear()
        Me.PageFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text44, Me.Text45})
        Me.PageHeader1.Components.Clear()
        Me.PageHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text3, Me.Text4, Me.Text5, Me.Text23, Me.Text61, Me.Text18, Me.Text10, Me.Text11, Me.StartPointPrimitive2, Me.EndPointPrimitive2, Me.StartPointPrimitive3, Me.EndPointPrimitive3, Me.StartPointPrimitive4, Me.EndPointPrimitive4, Me.StartPointPrimitive5, Me.EndPointPrimitive5, Me.StartPointPrimitive6, Me.EndPointPrimitive6, Me.StartPointPrimitive1, Me.StartPointPrimitive14, Me.EndPointPrimitive14, Me.EndPointPrimitive1, Me.StartPointPrimitive7, Me.EndPointPrimitive7})
        Me.Data1.Components.Clear()
        Me.Data1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text8, Me.Text9, Me.Text24, Me.Text19, Me.Text64, Me.Text1, Me.Text27, Me.Text14, Me.HorizontalLinePrimitive1})
        Me.Page1.Components.Clear()
        Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.ReportTitle1, Me.PageFooter1, Me.PageHeader1, Me.Data1, Me.Rectangle1, Me.VerticalLine1, Me.VerticalLine2, Me.VerticalLine3, Me.VerticalLine4, Me.VerticalLine5, Me.VerticalLinePrimitive2, Me.VerticalLinePrimitive1})
        Me.Pages.Clear()
        Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})
        Me.wtbl.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("ID", "ID", "ID", GetType(System.Int64)), New Stimulsoft.Report.Dictionary.StiDataColumn("DENUMIRE", "DENUMIRE", "DENUMIRE", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("INFMASIN", "INFMASIN", "INFMASIN", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("LOCALITATE", "LOCALITATE", "LOCALITATE", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("TELEFON", "TELEFON", "TELEFON", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DATEXPIR", "DATEXPIR", "DATEXPIR", GetType(System.DateTime)), New Stimulsoft.Report.Dictionary.StiDataColumn("SARB", "SARB", "SARB", GetType(System.String))})
        Me.DataSources.Add(Me.wtbl)
    End Sub

    ''' <summary>
    ''' Typed access to the "wtbl" table. Data1 binds to it through DataSourceName "wtbl", so
    ''' the name passed to the base constructor must stay the same. The properties read the row
    ''' the data band is currently on.
    ''' </summary>
    Public Class wtblDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        Public Sub New()
            ' The name and alias are both "wtbl". InitializeComponent adds this instance to
            ' DataSources as its last step.
            MyBase.New("wtbl", "wtbl")
        End Sub

        ''' <summary>
        ''' ChangeType converts the raw cell to the column's declared type before the cast. ID
        ''' is declared as Int64, so it is returned as Long.
        ''' </summary>
        Public Overridable ReadOnly Property ID() As Long
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ID"), GetType(Long), True), Long)
            End Get
        End Property

        Public Overridable ReadOnly Property DENUMIRE() As String
            Get
                ' Read by Text1__GetValue for the bold name field.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DENUMIRE"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property INFMASIN() As String
            Get
                ' Read by Text64__GetValue. It is declared as String in the column list, so no
                ' numeric conversion applies.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("INFMASIN"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property LOCALITATE() As String
            Get
                ' Read by Text24__GetValue, which passes the string on to Text24's TextFormat.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("LOCALITATE"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property TELEFON() As String
            Get
                ' Read by Text19__GetValue and printed without any TextFormat.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("TELEFON"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' DATEXPIR is declared as DateTime and converted to Date here, which the date format
        ''' on Text27 relies on.
        ''' </summary>
        Public Overridable ReadOnly Property DATEXPIR() As Date
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DATEXPIR"), GetType(DateTime), True), Date)
            End Get
        End Property

        ''' <summary>
        ''' SARB is read as a string. Text14_Conditions compares its length with zero to decide
        ''' whether the celebration line appears.
        ''' </summary>
        Public Overridable ReadOnly Property SARB() As String
            Get
                ' Read in two places: Text14_Conditions uses it to decide whether the line shows,
                ' and Text14__GetValue joins it into the printed phrase.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("SARB"), GetType(String), True), String)
            End Get
        End Property
    End Class
End Class
