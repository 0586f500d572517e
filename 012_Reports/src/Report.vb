''' <summary>
''' Contract list report on a single A4-sized page definition (8.27 x 11.69 inches). The caller
''' fills the four public string fields and registers a table named "wtbl" before rendering.
''' </summary>
Public Class Report
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Each of these four fields has a dictionary variable of the same name. InitializeComponent
    ''' sets them to "", so any field the caller leaves unset prints blank.
    ''' </summary>
    Public var_densoc As String
    ''' <summary>
    ''' Printed by Text47 right after its fixed label, on the second line of the title band under
    ''' the var_densoc text.
    ''' </summary>
    Public var_cf As String
    ''' <summary>
    ''' Printed exactly as given, with no date formatting, so the caller must pass it already
    ''' formatted.
    ''' </summary>
    Public varData As String
    ''' <summary>
    ''' Printed by Text27 in 11 pt bold, the largest text in the title band. It sits lower than the
    ''' other title texts, at y 0.62 in, starting at x 1.76 in.
    ''' </summary>
    Public vTitlu As String

#Region "StiReport Designer generated code - do not modify"
#Region "Components"
    ''' <summary>
    ''' Holds the five bands and, directly on the page, the eighteen vertical lines. Margins are
    ''' 0.39 in on each side, so the 7.49 in band width equals 8.27 minus 2 × 0.39.
    ''' TitleBeforeHeader places the title band above the page header.
    ''' </summary>
    Public Page1 As Stimulsoft.Report.Components.StiPage
    ''' <summary>
    ''' The band object is named "Lista contracte", with a space, unlike this field, so a lookup by
    ''' component name must use the spaced form. It holds Text46, Text47, Text27, Text4 and Text2.
    ''' </summary>
    Public Lista_contracte As Stimulsoft.Report.Components.StiReportTitleBand
    ''' <summary>
    ''' Shows varData at x 5.91 in, just right of the fixed "Data:" label in Text4, which ends at
    ''' 5.89 in (5.42 + 0.47).
    ''' </summary>
    Public Text2 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Shows var_densoc in 9 pt bold at the top left of the title band, 0.02 in from the band edge.
    ''' </summary>
    Public Text46 As Stimulsoft.Report.Components.StiText
    Public Text27 As Stimulsoft.Report.Components.StiText
    Public Text4 As Stimulsoft.Report.Components.StiText
    Public Text47 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Holds the page counter on the left (Text44) and a fixed footer line on the right (Text45).
    ''' The band starts at y 10.61 in and is 0.3 in high.
    ''' </summary>
    Public PageFooter1 As Stimulsoft.Report.Components.StiPageFooterBand
    Public Text44 As Stimulsoft.Report.Components.StiText
    Public Text45 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Carries the eight column captions and the solid grid drawn around them. Each caption spans
    ''' roughly the same x range as its data cell; for example "SUMA" at 5.9 in sits over the amount
    ''' cell at 5.88 in.
    ''' </summary>
    Public PageHeaderBand1 As Stimulsoft.Report.Components.StiPageHeaderBand
    Public Text3 As Stimulsoft.Report.Components.StiText
    Public Text5 As Stimulsoft.Report.Components.StiText
    Public Text9 As Stimulsoft.Report.Components.StiText
    Public Text6 As Stimulsoft.Report.Components.StiText
    Public Text15 As Stimulsoft.Report.Components.StiText
    Public Text14 As Stimulsoft.Report.Components.StiText
    Public Text7 As Stimulsoft.Report.Components.StiText
    Public Text13 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Top rule of the header grid, at y 0.04 in; HorizontalLine2 is the bottom rule, at 0.24 in.
    ''' Both run from x 0.1 to 7.24 in (0.1 + 7.14), the same span as the outermost vertical lines.
    ''' </summary>
    Public HorizontalLine1 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    ''' <summary>
    ''' Each start and end point pair carries, through ReferenceToGuid, the Guid of one vertical
    ''' line declared further down, which ties that page-level line to this band. The header pairs
    ''' sit at x 0.1, 0.5, 2.9, 3.64, 4.25, 5.0, 5.78, 6.46 and 7.24 in, the column boundaries.
    ''' Moving a column means moving its point pair and its line together.
    ''' </summary>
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
    Public HorizontalLine2 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive8 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive8 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive10 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive10 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive13 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive13 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive14 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive14 As Stimulsoft.Report.Components.StiEndPointPrimitive
    ''' <summary>
    ''' The row band. Its Rendering, BeginRender and EndRender handlers drive both totals in
    ''' ReportSummary1.
    ''' </summary>
    Public Data1 As Stimulsoft.Report.Components.StiDataBand
    ''' <summary>
    ''' The client-name cell. It is the only cell in the row whose style changes from row to row,
    ''' through Text26_Conditions.
    ''' </summary>
    Public Text26 As Stimulsoft.Report.Components.StiText
    Public Text1 As Stimulsoft.Report.Components.StiText
    Public Text33 As Stimulsoft.Report.Components.StiText
    Public Text10 As Stimulsoft.Report.Components.StiText
    Public Text17 As Stimulsoft.Report.Components.StiText
    Public Text16 As Stimulsoft.Report.Components.StiText
    Public Text12 As Stimulsoft.Report.Components.StiText
    Public Text18 As Stimulsoft.Report.Components.StiText
    Public EndPointPrimitive11 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive15 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive15 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive7 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive17 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive17 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive6 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive9 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive12 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive18 As Stimulsoft.Report.Components.StiStartPointPrimitive
    ''' <summary>
    ''' Rule under each row, at y 0.2 in, the full height of the band. Rows draw no top rule, so the
    ''' first row is closed at the top by the header's HorizontalLine2.
    ''' </summary>
    Public HorizontalLine3 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive11 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive6 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive9 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive12 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive16 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive16 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive18 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive7 As Stimulsoft.Report.Components.StiEndPointPrimitive
    ''' <summary>
    ''' Printed after the last data row. It holds the "TOTAL :" label and the two deferred totals,
    ''' which are right-aligned with right edges at 6.46 and 7.24 in, the same x as the column
    ''' lines.
    ''' </summary>
    Public ReportSummary1 As Stimulsoft.Report.Components.StiReportSummaryBand
    ''' <summary>
    ''' Total of SUMA, in 9 pt bold, one size larger than the 8 pt amounts above it, with the same
    ''' two-decimal format.
    ''' </summary>
    Public Text41 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Text41_Sum and Text11_Sum are listed in AggregateFunctions. They are fed only by
    ''' Data1__Rendering, so they count only rows that Data1 actually renders.
    ''' </summary>
    Public Text41_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text8 As Stimulsoft.Report.Components.StiText
    Public Text11 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Twin of Text41_Sum for SUMAF, with the same steps: reset in Data1__BeginRender, added to in
    ''' Data1__Rendering and read in Text11_GetValue_End.
    ''' </summary>
    Public Text11_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    ''' <summary>
    ''' The nine lines near y 1.58 in are solid and belong to the header. The nine near y 2.1 in use
    ''' a dotted pen and belong to the data row. Each line is matched to its band by a start/end
    ''' point pair carrying the same Guid.
    ''' </summary>
    Public VerticalLine1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine3 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine4 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine5 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive12 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine10 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine14 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive3 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive4 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive5 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive6 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive7 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive8 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive9 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive10 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    ''' <summary>
    ''' Only a 100 pt font and a black brush with alpha 50 are assigned here; no watermark image is
    ''' set.
    ''' </summary>
    Public Page1_Watermark As Stimulsoft.Report.Components.StiWatermark
#End Region

#Region "PrinterSettings"
    ''' <summary>
    ''' A default StiPrinterSettings object is assigned to the report's PrinterSettings; no printer
    ''' or paper choice is made in this class.
    ''' </summary>
    Public Report_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings
#End Region

#Region "DataSources"
    ''' <summary>
    ''' Created first in InitializeComponent, before any component. It receives its eight columns,
    ''' and is added to DataSources, only at the end of InitializeComponent2.
    ''' </summary>
    Public wtbl As wtblDataSource

    ''' <summary>
    ''' The data source is named "wtbl", which must equal Data1.DataSourceName and the name of the
    ''' table the caller supplies. Each property reads the current row by column name, so renaming a
    ''' column here without renaming it in the Columns list breaks the lookup.
    ''' </summary>
    Public Class wtblDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource
        ''' <summary>
        ''' Passes "wtbl" as both the source name and its alias.
        ''' </summary>
        Public Sub New()
            MyBase.New("wtbl", "wtbl")
        End Sub
        Public Overridable ReadOnly Property DENUMIRE() As String
            Get
                ' Every getter reads the current row through Me.Item by column name and converts
                ' with ChangeType, passing True as the third argument. The CStr, CInt, CDec or
                ' CDate wrapper around the call fixes the declared return type.
                Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me.Item("DENUMIRE"), GetType(String), True))
            End Get
        End Property
        ''' <summary>
        ''' Printed by Text12, whose format has no decimals and no grouping.
        ''' </summary>
        Public Overridable ReadOnly Property NR() As Integer
            Get
                Return CInt(Stimulsoft.Report.StiReport.ChangeType(Me.Item("NR"), GetType(Integer), True))
            End Get
        End Property
        ''' <summary>
        ''' Read twice for each row: by Text33 for the cell and by Data1__Rendering for the total.
        ''' The printed amount and the summed amount therefore come from the same value.
        ''' </summary>
        Public Overridable ReadOnly Property SUMA() As Decimal
            Get
                Return CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Item("SUMA"), GetType(Decimal), True))
            End Get
        End Property
        Public Overridable ReadOnly Property SUMAF() As Decimal
            Get
                Return CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Item("SUMAF"), GetType(Decimal), True))
            End Get
        End Property
        ''' <summary>
        ''' Integer flag tested against 1 in Text26_Conditions; any other value keeps the regular
        ''' style.
        ''' </summary>
        Public Overridable ReadOnly Property ACTIV() As Integer
            Get
                Return CInt(Stimulsoft.Report.StiReport.ChangeType(Me.Item("ACTIV"), GetType(Integer), True))
            End Get
        End Property
        ''' <summary>
        ''' A String column, so Text16 prints it as stored, with no number formatting. A value with
        ''' leading zeros or letters keeps them.
        ''' </summary>
        Public Overridable ReadOnly Property CIF() As String
            Get
                Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me.Item("CIF"), GetType(String), True))
            End Get
        End Property
        ''' <summary>
        ''' Printed by Text17. DEXPIR below is printed by Text18 in the same dd/MM/yyyy format.
        ''' </summary>
        Public Overridable ReadOnly Property DATA() As Date
            Get
                Return CDate(Stimulsoft.Report.StiReport.ChangeType(Me.Item("DATA"), GetType(Date), True))
            End Get
        End Property
        Public Overridable ReadOnly Property DEXPIR() As Date
            Get
                Return CDate(Stimulsoft.Report.StiReport.ChangeType(Me.Item("DEXPIR"), GetType(Date), True))
            End Get
        End Property
    End Class
#End Region

    ''' <summary>
    ''' NeedsCompiling is False, so the report runs from this class as built here, not from a
    ''' recompiled template.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub Text2__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.varData, True)
    End Sub

    Public Sub Text46__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.var_densoc, True)
    End Sub

    Public Sub Text27__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The trailing CR LF adds an empty second line to the title box.
        e.Value = ToString(sender, Me.vTitlu, True) + Chr(13) + Chr(10)
    End Sub

    ''' <summary>
    ''' A fixed label; the date text itself comes from varData in Text2.
    ''' </summary>
    Public Sub Text4__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Data:"
    End Sub

    Public Sub Text47__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' An empty var_cf still prints the "Cod fiscal : " label.
        e.Value = "Cod fiscal : " + ToString(sender, Me.var_cf, True)
    End Sub

    Public Sub Text44__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' TotalPageCount is unknown while pages are still being built. The "#%#" text is a
        ' placeholder, and StoreToPrinted keeps this component so the final text can be
        ' substituted once the whole report has rendered.
        e.Value = "#%#pagina {PageNumber}/{TotalPageCount}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Called only after the report's EndRender, when both numbers are final, for example page 2 of
    ''' 5 gives "pagina 2/5".
    ''' </summary>
    Public Function Text44_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Text44_GetValue_End = "pagina " + ToString(sender, PageNumber, True) + "/" + ToString(sender, TotalPageCount, True)
    End Function

    Public Sub Text45__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Constant footer text that no caller field changes. The trailing CR LF adds an empty
        ' second line, as in Text27.
        e.Value = "(c) Northwind Labs S.R.L.   www.northwind.example" + Chr(13) + Chr(10)
    End Sub

    ''' <summary>
    ''' The eight caption getters below return fixed strings. Reading left to right, the captions
    ''' are Nr.Crt., DENUMIRE CLIENT, COD FISCAL, NR CONTR, DATA, EXPIRA, SUMA and FACTURAT RON,
    ''' matching the order of the cells in Data1.
    ''' </summary>
    Public Sub Text3__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Nr.Crt."
    End Sub

    Public Sub Text5__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "DENUMIRE CLIENT"
    End Sub

    Public Sub Text9__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "SUMA"
    End Sub

    Public Sub Text6__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "FACTURAT RON"
    End Sub

    Public Sub Text15__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "DATA"
    End Sub

    Public Sub Text14__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "COD FISCAL"
    End Sub

    Public Sub Text7__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "NR CONTR"
    End Sub

    Public Sub Text13__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "EXPIRA"
    End Sub

    ''' <summary>
    ''' Runs on BeforePrint for each row. It reads ACTIV of the current row, the only place that
    ''' column is used; no cell prints ACTIV.
    ''' </summary>
    Private Sub Text26_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Only ACTIV = 1 changes the style. Any other value, including 0 from a null, leaves the
        ' regular 8 pt font. The bold applies to the client-name cell only, not to the rest of the
        ' row.
        If Me.wtbl.ACTIV = 1 Then
            ' Sets black text on a transparent background. These are the brushes the cell is
            ' designed with, so for an active row only the weight of the text changes.
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = _
New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = _
New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            ' Keeps Arial at the designed 8 pt and only switches to bold. The row height and the
            ' 2.38 in cell width stay as designed, so a long name wraps or clips the same way in
            ' both styles.
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold), _
CType(255, Stimulsoft.Report.Components.StiConditionPermissions))
            ' Border side None matches the border the cell is designed with, so no frame appears
            ' around highlighted names.
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            ' Enabled is set to True, so the condition leaves the cell shown and hides no row.
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = True
        End If
    End Sub

    Public Sub Text26__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Reads DENUMIRE for the current row. Whether the same row prints in bold is decided
        ' separately, in Text26_Conditions, from ACTIV.
        e.Value = ToString(sender, Me.wtbl.DENUMIRE, True)
    End Sub

    Public Sub Text1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Line is the row's position in the band, shown with a trailing dot, for example row 3
        ' gives "3.".
        e.Value = ToString(sender, Me.Line, True) + "."
    End Sub

    Public Sub Text33__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Uses two decimals with a group separator (for example 1234567.5 gives "1,234,567.50").
        ' Text10 and both totals use the same format, so the totals line up with the columns.
        e.Value = Me.Text33.TextFormat.Format(CheckExcelValue(sender, Me.wtbl.SUMA))
    End Sub

    ''' <summary>
    ''' The FACTURAT RON column, with the same number format as Text33. The same SUMAF value also
    ''' feeds Text11_Sum in Data1__Rendering.
    ''' </summary>
    Public Sub Text10__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text10.TextFormat.Format(CheckExcelValue(sender, Me.wtbl.SUMAF))
    End Sub

    Public Sub Text17__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The date prints day first, then month, then year (dd/MM/yyyy). The expiry date in Text18
        ' uses the same format.
        e.Value = Me.Text17.TextFormat.Format(CheckExcelValue(sender, Me.wtbl.DATA))
    End Sub

    ''' <summary>
    ''' CIF is passed through ToString only, so it keeps whatever text the caller's table holds.
    ''' </summary>
    Public Sub Text16__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.wtbl.CIF, True)
    End Sub

    Public Sub Text12__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The contract number is formatted with no decimals and no grouping, so 12345 stays
        ' "12345".
        e.Value = Me.Text12.TextFormat.Format(CheckExcelValue(sender, Me.wtbl.NR))
    End Sub

    ''' <summary>
    ''' The expiry column, in the same day-month-year format as Text17.
    ''' </summary>
    Public Sub Text18__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text18.TextFormat.Format(CheckExcelValue(sender, Me.wtbl.DEXPIR))
    End Sub

    Public Sub Text41__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Same deferral as the page number. The placeholder stays until Data1__EndRender attaches
        ' Text41_GetValue_End, and by then every row has been added to Text41_Sum.
        e.Value = "#%#{Sum(Data1,wtbl.SUMA)}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Reads the finished sum, converts it to Decimal and applies the column's number format.
    ''' </summary>
    Public Function Text41_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Text41_GetValue_End = Me.Text41.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Text41_Sum.GetValue(), GetType(Decimal), True))))
    End Function

    Public Sub Text8__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL :"
    End Sub

    ''' <summary>
    ''' Deferred like Text41, but for SUMAF. The placeholder stays until Data1__EndRender gives
    ''' Text11 its end getter.
    ''' </summary>
    Public Sub Text11__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.SUMAF)}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Reads Text11_Sum after every row has been added and formats it like Text10. For example,
    ''' rows of 1200 and 34.5 sum to 1234.5, which prints as "1,234.50".
    ''' </summary>
    Public Function Text11_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Text11_GetValue_End = Me.Text11.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Text11_Sum.GetValue(), GetType(Decimal), True))))
    End Function

    ''' <summary>
    ''' Resets both sums before the first row, so a second render of the same report does not add
    ''' onto the previous totals. Clearing TextValue drops any total text left from an earlier run.
    ''' </summary>
    Public Sub Data1__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text41_Sum.Init()
        CType(Text41, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text11_Sum.Init()
        CType(Text11, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
    End Sub

    ''' <summary>
    ''' Attaches the end-of-data text getters only after the last row has been accumulated. If they
    ''' were attached earlier, the totals would show a partial sum.
    ''' </summary>
    Public Sub Data1__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        CType(Text41, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text41_GetValue_End))
        CType(Text11, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text11_GetValue_End))
    End Sub

    ''' <summary>
    ''' Runs once per rendered row. It must stay in step with the rows shown, or the totals will
    ''' disagree with the listed amounts.
    ''' </summary>
    Public Sub Data1__Rendering(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Each call adds one row. For example, three rows with SUMA 10, 20.5 and 0 leave
        ' Text41_Sum at 30.5, which Text41_GetValue_End prints as "30.50".
        Text41_Sum.CalcItem(wtbl.SUMA)
        ' SUMAF is added in the same handler as SUMA, so both totals cover exactly the same rows.
        Text11_Sum.CalcItem(wtbl.SUMAF)
    End Sub

    ''' <summary>
    ''' Runs at report end, the only point at which TotalPageCount is known for the footer text.
    ''' </summary>
    Public Sub ReportWordsToEnd__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Wired to the report's own EndRender, not to a band's, so it runs once after all pages
        ' exist. Only then is Text44's stored placeholder given its end getter.
        CType(Text44, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text44_GetValue_End))
    End Sub

    Private Sub InitializeComponent()
        Me.wtbl = New wtblDataSource()

        '
        'Variable References
        '
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_densoc", "var_densoc", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_cf", "var_cf", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "varData", "varData", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "vTitlu", "vTitlu", "", GetType(String), "", False, False, False))

        '
        'Compile
        '
        Me.NeedsCompiling = False

        '
        'Report
        '
        Me.Text11_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()
        Me.Text41_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()
        Me.var_densoc = ""
        Me.var_cf = ""
        Me.varData = ""
        Me.vTitlu = ""
        Me.EngineVersion = Stimulsoft.Report.Engine.StiEngineVersion.EngineV2
        Me.PreviewSettings = 30281823
        Me.ReferencedAssemblies = New String() {"System.Dll", "System.Drawing.Dll", "System.Windows.Forms.Dll", "System.Data.Dll", "System.Xml.Dll", "Stimulsoft.Controls.Dll", "Stimulsoft.Base.Dll", "Stimulsoft.Report.Dll"}
        Me.ReportAlias = "Report"
        Me.ReportChanged = New Date(2015, 8, 4, 10, 15, 45, 417)
        Me.ReportCreated = New Date(2009, 1, 31, 9, 28, 50, 0)
        Me.ReportFile = "D:\b_teh\gestiune_app\reports\lcontracte.mrt"
        Me.ReportGuid = "c96991c13a7c4aac91f6b7200bfdb6ea"
        Me.ReportName = "Report"
        Me.ReportUnit = Stimulsoft.Report.StiReportUnitType.Inches
        Me.ReportVersion = "2011.1.904"
        Me.ScriptLanguage = Stimulsoft.Report.StiReportLanguageType.VB
        '
        'Page1
        '
        Me.Page1 = New Stimulsoft.Report.Components.StiPage()
        Me.Page1.Guid = "f88faf43fbe04996a8f84dafa3105971"
        Me.Page1.Name = "Page1"
        Me.Page1.PageHeight = 11.69
        Me.Page1.PageWidth = 8.27
        Me.Page1.TitleBeforeHeader = True
        Me.Page1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 2.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Page1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Lista_contracte
        '
        Me.Lista_contracte = New Stimulsoft.Report.Components.StiReportTitleBand()
        Me.Lista_contracte.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0!, 0.15, 7.49, 1.09)
        Me.Lista_contracte.Name = "Lista contracte"
        Me.Lista_contracte.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Lista_contracte.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text2
        '
        Me.Text2 = New Stimulsoft.Report.Components.StiText()
        Me.Text2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.91, 0.86, 0.79, 0.2)
        Me.Text2.Name = "Text2"
        AddHandler Me.Text2.GetValue, AddressOf Text2__GetValue
        Me.Text2.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2.Guid = Nothing
        Me.Text2.Interaction = Nothing
        Me.Text2.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text2.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text2.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text46
        '
        Me.Text46 = New Stimulsoft.Report.Components.StiText()
        Me.Text46.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.02, 0.09, 3.4, 0.16)
        Me.Text46.Guid = "777d5afbdfff4a18a783ee803cc8e950"
        Me.Text46.Name = "Text46"
        AddHandler Me.Text46.GetValue, AddressOf Text46__GetValue
        Me.Text46.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text46.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text46.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text46.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Text46.Interaction = Nothing
        Me.Text46.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text46.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text46.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text27
        '
        Me.Text27 = New Stimulsoft.Report.Components.StiText()
        Me.Text27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.76, 0.62, 3.84, 0.2)
        Me.Text27.Guid = "bf6c14a049ea415e8cd9bc4e2bec3dc3"
        Me.Text27.Name = "Text27"
        AddHandler Me.Text27.GetValue, AddressOf Text27__GetValue
        Me.Text27.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text27.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text27.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text27.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Text27.Interaction = Nothing
        Me.Text27.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text27.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text27.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text4
        '
        Me.Text4 = New Stimulsoft.Report.Components.StiText()
        Me.Text4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.42, 0.86, 0.47, 0.2)
        Me.Text4.Guid = "55381bb02ffc484483f0dda3ea7c0e62"
        Me.Text4.Name = "Text4"
        AddHandler Me.Text4.GetValue, AddressOf Text4__GetValue
        Me.Text4.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text4.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text4.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4.Interaction = Nothing
        Me.Text4.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text4.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text4.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text47
        '
        Me.Text47 = New Stimulsoft.Report.Components.StiText()
        Me.Text47.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.01, 0.25, 2.34, 0.17)
        Me.Text47.Guid = "6bf7aaed90b941ce81625d606918a71c"
        Me.Text47.Name = "Text47"
        AddHandler Me.Text47.GetValue, AddressOf Text47__GetValue
        Me.Text47.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text47.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text47.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text47.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Text47.Interaction = Nothing
        Me.Text47.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text47.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text47.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Lista_contracte.Guid = Nothing
        Me.Lista_contracte.Interaction = Nothing
        '
        'PageFooter1
        '
        Me.PageFooter1 = New Stimulsoft.Report.Components.StiPageFooterBand()
        Me.PageFooter1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0!, 10.61, 7.49, 0.3)
        Me.PageFooter1.Name = "PageFooter1"
        Me.PageFooter1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.PageFooter1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text44
        '
        Me.Text44 = New Stimulsoft.Report.Components.StiText()
        Me.Text44.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.05, 0.04, 2.05, 0.2)
        Me.Text44.Guid = "57d28bdc06294367a51d1585bb8e618e"
        Me.Text44.Name = "Text44"
        AddHandler Me.Text44.GetValue, AddressOf Text44__GetValue
        Me.Text44.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text44.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text44.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text44.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Text44.Interaction = Nothing
        Me.Text44.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text44.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text44.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text45
        '
        Me.Text45 = New Stimulsoft.Report.Components.StiText()
        Me.Text45.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.21, 0.06, 1.96, 0.15)
        Me.Text45.Guid = "73839d95f4d14b5682f1a8e2b73881b5"
        Me.Text45.Name = "Text45"
        AddHandler Me.Text45.GetValue, AddressOf Text45__GetValue
        Me.Text45.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text45.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text45.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text45.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Text45.Interaction = Nothing
        Me.Text45.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text45.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text45.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.PageFooter1.Guid = Nothing
        Me.PageFooter1.Interaction = Nothing
        '
        'PageHeaderBand1
        '
        Me.PageHeaderBand1 = New Stimulsoft.Report.Components.StiPageHeaderBand()
        Me.PageHeaderBand1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0!, 1.54, 7.49, 0.26)
        Me.PageHeaderBand1.Name = "PageHeaderBand1"
        Me.PageHeaderBand1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.PageHeaderBand1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text3
        '
        Me.Text3 = New Stimulsoft.Report.Components.StiText()
        Me.Text3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 0.06, 0.4, 0.2)
        Me.Text3.Name = "Text3"
        AddHandler Me.Text3.GetValue, AddressOf Text3__GetValue
        Me.Text3.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text3.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3.Guid = Nothing
        Me.Text3.Interaction = Nothing
        Me.Text3.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text3.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text3.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text5
        '
        Me.Text5 = New Stimulsoft.Report.Components.StiText()
        Me.Text5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.5, 0.06, 2.4, 0.2)
        Me.Text5.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text5.Name = "Text5"
        AddHandler Me.Text5.GetValue, AddressOf Text5__GetValue
        Me.Text5.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text5.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text5.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text5.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5.Guid = Nothing
        Me.Text5.Interaction = Nothing
        Me.Text5.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text5.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text5.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text9
        '
        Me.Text9 = New Stimulsoft.Report.Components.StiText()
        Me.Text9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.9, 0.06, 0.55, 0.2)
        Me.Text9.Guid = "c34a9fba2662407282ec5f30e1aafe7b"
        Me.Text9.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text9.Name = "Text9"
        AddHandler Me.Text9.GetValue, AddressOf Text9__GetValue
        Me.Text9.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text9.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text9.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text9.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text9.Interaction = Nothing
        Me.Text9.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text9.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text9.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text6
        '
        Me.Text6 = New Stimulsoft.Report.Components.StiText()
        Me.Text6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.48, 0.06, 0.74, 0.2)
        Me.Text6.Guid = "dca3352b0b4046f18e4bef72c09790ea"
        Me.Text6.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text6.Name = "Text6"
        AddHandler Me.Text6.GetValue, AddressOf Text6__GetValue
        Me.Text6.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text6.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text6.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text6.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text6.Interaction = Nothing
        Me.Text6.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text6.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text6.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text15
        '
        Me.Text15 = New Stimulsoft.Report.Components.StiText()
        Me.Text15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.27, 0.05, 0.7, 0.16)
        Me.Text15.Guid = "c4ee9f821ae346c7b1c4c5286878ffbc"
        Me.Text15.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text15.Name = "Text15"
        AddHandler Me.Text15.GetValue, AddressOf Text15__GetValue
        Me.Text15.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text15.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text15.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text15.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text15.Interaction = Nothing
        Me.Text15.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text15.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text15.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text14
        '
        Me.Text14 = New Stimulsoft.Report.Components.StiText()
        Me.Text14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.91, 0.05, 0.74, 0.2)
        Me.Text14.Guid = "8d0e7ec4e11348b08785bffee387e39d"
        Me.Text14.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text14.Name = "Text14"
        AddHandler Me.Text14.GetValue, AddressOf Text14__GetValue
        Me.Text14.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text14.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text14.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text14.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text14.Interaction = Nothing
        Me.Text14.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text14.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text14.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text7
        '
        Me.Text7 = New Stimulsoft.Report.Components.StiText()
        Me.Text7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.68, 0.06, 0.54, 0.15)
        Me.Text7.Guid = "8515ea9370334669adfbddd01543c2fb"
        Me.Text7.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text7.Name = "Text7"
        AddHandler Me.Text7.GetValue, AddressOf Text7__GetValue
        Me.Text7.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text7.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text7.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text7.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text7.Interaction = Nothing
        Me.Text7.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text7.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text7.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text13
        '
        Me.Text13 = New Stimulsoft.Report.Components.StiText()
        Me.Text13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.03, 0.06, 0.7, 0.16)
        Me.Text13.Guid = "06ee9b2f40af499b8b4077a8b243c614"
        Me.Text13.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text13.Name = "Text13"
        AddHandler Me.Text13.GetValue, AddressOf Text13__GetValue
        Me.Text13.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text13.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text13.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text13.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text13.Interaction = Nothing
        Me.Text13.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text13.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text13.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'HorizontalLine1
        '
        Me.HorizontalLine1 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 0.04, 7.14, 0.01)
        Me.HorizontalLine1.Color = System.Drawing.Color.Black
        Me.HorizontalLine1.Name = "HorizontalLine1"
        Me.HorizontalLine1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine1.Guid = Nothing
        Me.HorizontalLine1.Interaction = Nothing
        Me.HorizontalLine1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive1
        '
        Me.StartPointPrimitive1 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 0.04, 0.0!, 0.0!)
        Me.StartPointPrimitive1.Name = "StartPointPrimitive1"
        Me.StartPointPrimitive1.ReferenceToGuid = "985d807649ee4f46938281f2c7521a43"
        Me.StartPointPrimitive1.Guid = Nothing
        Me.StartPointPrimitive1.Interaction = Nothing
        '
        'EndPointPrimitive1
        '
        Me.EndPointPrimitive1 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 0.24, 0.0!, 0.0!)
        Me.EndPointPrimitive1.Name = "EndPointPrimitive1"
        Me.EndPointPrimitive1.ReferenceToGuid = "985d807649ee4f46938281f2c7521a43"
        Me.EndPointPrimitive1.Guid = Nothing
        Me.EndPointPrimitive1.Interaction = Nothing
        '
        'StartPointPrimitive2
        '
        Me.StartPointPrimitive2 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.5, 0.04, 0.0!, 0.0!)
        Me.StartPointPrimitive2.Name = "StartPointPrimitive2"
        Me.StartPointPrimitive2.ReferenceToGuid = "21ab6bddaced4be1826f7b9e25d3ec9d"
        Me.StartPointPrimitive2.Guid = Nothing
        Me.StartPointPrimitive2.Interaction = Nothing
        '
        'EndPointPrimitive2
        '
        Me.EndPointPrimitive2 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.5, 0.24, 0.0!, 0.0!)
        Me.EndPointPrimitive2.Name = "EndPointPrimitive2"
        Me.EndPointPrimitive2.ReferenceToGuid = "21ab6bddaced4be1826f7b9e25d3ec9d"
        Me.EndPointPrimitive2.Guid = Nothing
        Me.EndPointPrimitive2.Interaction = Nothing
        '
        'StartPointPrimitive3
        '
        Me.StartPointPrimitive3 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.0!, 0.04, 0.0!, 0.0!)
        Me.StartPointPrimitive3.Name = "StartPointPrimitive3"
        Me.StartPointPrimitive3.ReferenceToGuid = "6af03a14e67f456580acf16b29fb703b"
        Me.StartPointPrimitive3.Guid = Nothing
        Me.StartPointPrimitive3.Interaction = Nothing
        '
        'EndPointPrimitive3
        '
        Me.EndPointPrimitive3 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.0!, 0.24, 0.0!, 0.0!)
        Me.EndPointPrimitive3.Name = "EndPointPrimitive3"
        Me.EndPointPrimitive3.ReferenceToGuid = "6af03a14e67f456580acf16b29fb703b"
        Me.EndPointPrimitive3.Guid = Nothing
        Me.EndPointPrimitive3.Interaction = Nothing
        '
        'StartPointPrimitive4
        '
        Me.StartPointPrimitive4 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.78, 0.04, 0.0!, 0.0!)
        Me.StartPointPrimitive4.Name = "StartPointPrimitive4"
        Me.StartPointPrimitive4.ReferenceToGuid = "e199d5e217c847999f449826500b4c8a"
        Me.StartPointPrimitive4.Guid = Nothing
        Me.StartPointPrimitive4.Interaction = Nothing
        '
        'EndPointPrimitive4
        '
        Me.EndPointPrimitive4 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.78, 0.24, 0.0!, 0.0!)
        Me.EndPointPrimitive4.Name = "EndPointPrimitive4"
        Me.EndPointPrimitive4.ReferenceToGuid = "e199d5e217c847999f449826500b4c8a"
        Me.EndPointPrimitive4.Guid = Nothing
        Me.EndPointPrimitive4.Interaction = Nothing
        '
        'StartPointPrimitive5
        '
        Me.StartPointPrimitive5 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.46, 0.04, 0.0!, 0.0!)
        Me.StartPointPrimitive5.Name = "StartPointPrimitive5"
        Me.StartPointPrimitive5.ReferenceToGuid = "725c8f765243486cb58b906f5d5e0ce5"
        Me.StartPointPrimitive5.Guid = Nothing
        Me.StartPointPrimitive5.Interaction = Nothing
        '
        'EndPointPrimitive5
        '
        Me.EndPointPrimitive5 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.46, 0.24, 0.0!, 0.0!)
        Me.EndPointPrimitive5.Name = "EndPointPrimitive5"
        Me.EndPointPrimitive5.ReferenceToGuid = "725c8f765243486cb58b906f5d5e0ce5"
        Me.EndPointPrimitive5.Guid = Nothing
        Me.EndPointPrimitive5.Interaction = Nothing
        '
        'HorizontalLine2
        '
        Me.HorizontalLine2 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 0.24, 7.14, 0.01)
        Me.HorizontalLine2.Color = System.Drawing.Color.Black
        Me.HorizontalLine2.Name = "HorizontalLine2"
        Me.HorizontalLine2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine2.Guid = Nothing
        Me.HorizontalLine2.Interaction = Nothing
        Me.HorizontalLine2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive8
        '
        Me.StartPointPrimitive8 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.24, 0.04, 0.0!, 0.0!)
        Me.StartPointPrimitive8.Name = "StartPointPrimitive8"
        Me.StartPointPrimitive8.ReferenceToGuid = "26b9f44434b84163a9c90a85c6257dd0"
        Me.StartPointPrimitive8.Guid = Nothing
        Me.StartPointPrimitive8.Interaction = Nothing
        '
        'EndPointPrimitive8
        '
        Me.EndPointPrimitive8 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.24, 0.24, 0.0!, 0.0!)
        Me.EndPointPrimitive8.Name = "EndPointPrimitive8"
        Me.EndPointPrimitive8.ReferenceToGuid = "26b9f44434b84163a9c90a85c6257dd0"
        Me.EndPointPrimitive8.Guid = Nothing
        Me.EndPointPrimitive8.Interaction = Nothing
        '
        'StartPointPrimitive10
        '
        Me.StartPointPrimitive10 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.9, 0.04, 0.0!, 0.0!)
        Me.StartPointPrimitive10.Name = "StartPointPrimitive10"
        Me.StartPointPrimitive10.ReferenceToGuid = "13f7f787304246828326f1467c70b6db"
        Me.StartPointPrimitive10.Guid = Nothing
        Me.StartPointPrimitive10.Interaction = Nothing
        '
        'EndPointPrimitive10
        '
        Me.EndPointPrimitive10 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.9, 0.24, 0.0!, 0.0!)
        Me.EndPointPrimitive10.Name = "EndPointPrimitive10"
        Me.EndPointPrimitive10.ReferenceToGuid = "13f7f787304246828326f1467c70b6db"
        Me.EndPointPrimitive10.Guid = Nothing
        Me.EndPointPrimitive10.Interaction = Nothing
        '
        'StartPointPrimitive13
        '
        Me.StartPointPrimitive13 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.64, 0.05, 0.0!, 0.0!)
        Me.StartPointPrimitive13.Name = "StartPointPrimitive13"
        Me.StartPointPrimitive13.ReferenceToGuid = "ae5b27b9781c48e486a46078164db972"
        Me.StartPointPrimitive13.Guid = Nothing
        Me.StartPointPrimitive13.Interaction = Nothing
        '
        'EndPointPrimitive13
        '
        Me.EndPointPrimitive13 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.64, 0.25, 0.0!, 0.0!)
        Me.EndPointPrimitive13.Name = "EndPointPrimitive13"
        Me.EndPointPrimitive13.ReferenceToGuid = "ae5b27b9781c48e486a46078164db972"
        Me.EndPointPrimitive13.Guid = Nothing
        Me.EndPointPrimitive13.Interaction = Nothing
        '
        'StartPointPrimitive14
        '
        Me.StartPointPrimitive14 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.25, 0.04, 0.0!, 0.0!)
        Me.StartPointPrimitive14.Name = "StartPointPrimitive14"
        Me.StartPointPrimitive14.ReferenceToGuid = "62e273f47ccf4855b4ad5d054c6eb54f"
        Me.StartPointPrimitive14.Guid = Nothing
        Me.StartPointPrimitive14.Interaction = Nothing
        '
        'EndPointPrimitive14
        '
        Me.EndPointPrimitive14 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.25, 0.24, 0.0!, 0.0!)
        Me.EndPointPrimitive14.Name = "EndPointPrimitive14"
        Me.EndPointPrimitive14.ReferenceToGuid = "62e273f47ccf4855b4ad5d054c6eb54f"
        Me.EndPointPrimitive14.Guid = Nothing
        Me.EndPointPrimitive14.Interaction = Nothing
        Me.PageHeaderBand1.Guid = Nothing
        Me.PageHeaderBand1.Interaction = Nothing
        '
        'Data1
        '
        Me.Data1 = New Stimulsoft.Report.Components.StiDataBand()
        Me.Data1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0!, 2.1, 7.49, 0.2)
        Me.Data1.DataSourceName = "wtbl"
        Me.Data1.Name = "Data1"
        Me.Data1.Sort = New String(-1) {}
        Me.Data1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Data1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Data1.BusinessObjectGuid = Nothing
        '
        'Text26
        '
        Me.Text26 = New Stimulsoft.Report.Components.StiText()
        Me.Text26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.51, 0.0!, 2.38, 0.2)
        AddHandler Me.Text26.BeforePrint, AddressOf Text26_Conditions
        Me.Text26.Guid = "af7379e4cb244c80a036be12d81a411a"
        Me.Text26.Name = "Text26"
        AddHandler Me.Text26.GetValue, AddressOf Text26__GetValue
        Me.Text26.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text26.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text26.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text26.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text26.Interaction = Nothing
        Me.Text26.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text26.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text26.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text1
        '
        Me.Text1 = New Stimulsoft.Report.Components.StiText()
        Me.Text1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.14, 0.0!, 0.34, 0.2)
        Me.Text1.Guid = "217d6b7755c4451c9494cc7c72e9478c"
        Me.Text1.Name = "Text1"
        AddHandler Me.Text1.GetValue, AddressOf Text1__GetValue
        Me.Text1.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text1.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text1.Interaction = Nothing
        Me.Text1.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text1.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text1.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text33
        '
        Me.Text33 = New Stimulsoft.Report.Components.StiText()
        Me.Text33.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.88, 0.0!, 0.57, 0.2)
        Me.Text33.Guid = "40b89369d4f04206a90a99103ed06c66"
        Me.Text33.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text33.Name = "Text33"
        AddHandler Me.Text33.GetValue, AddressOf Text33__GetValue
        Me.Text33.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text33.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text33.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text33.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text33.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text33.Interaction = Nothing
        Me.Text33.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text33.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text33.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text33.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text10
        '
        Me.Text10 = New Stimulsoft.Report.Components.StiText()
        Me.Text10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.48, 0.0!, 0.7, 0.2)
        Me.Text10.Guid = "1f0977a4094c41a68f3822d3af2cd74d"
        Me.Text10.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text10.Name = "Text10"
        AddHandler Me.Text10.GetValue, AddressOf Text10__GetValue
        Me.Text10.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text10.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text10.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text10.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text10.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text10.Interaction = Nothing
        Me.Text10.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text10.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text10.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text10.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text17
        '
        Me.Text17 = New Stimulsoft.Report.Components.StiText()
        Me.Text17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.26, 0.0!, 0.72, 0.2)
        Me.Text17.Guid = "0a49b05324ee4b28ae31c9e994428969"
        Me.Text17.Name = "Text17"
        AddHandler Me.Text17.GetValue, AddressOf Text17__GetValue
        Me.Text17.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text17.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text17.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text17.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text17.Interaction = Nothing
        Me.Text17.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text17.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text17.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiDateFormatService("dd/MM/yyyy", " ")
        Me.Text17.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text16
        '
        Me.Text16 = New Stimulsoft.Report.Components.StiText()
        Me.Text16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.91, 0.0!, 0.72, 0.2)
        Me.Text16.Name = "Text16"
        AddHandler Me.Text16.GetValue, AddressOf Text16__GetValue
        Me.Text16.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text16.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text16.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text16.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text16.Guid = Nothing
        Me.Text16.Interaction = Nothing
        Me.Text16.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text16.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text16.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text12
        '
        Me.Text12 = New Stimulsoft.Report.Components.StiText()
        Me.Text12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.66, -0.01, 0.56, 0.2)
        Me.Text12.Guid = "e0578372497b4ea6ba693b8b018f1ffb"
        Me.Text12.Name = "Text12"
        AddHandler Me.Text12.GetValue, AddressOf Text12__GetValue
        Me.Text12.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text12.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text12.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text12.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text12.Interaction = Nothing
        Me.Text12.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text12.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text12.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, False, False, " ")
        Me.Text12.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text18
        '
        Me.Text18 = New Stimulsoft.Report.Components.StiText()
        Me.Text18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.05, 0.01, 0.7, 0.2)
        Me.Text18.Guid = "eb9d3cd6ec924960a4b972a75f2241be"
        Me.Text18.Name = "Text18"
        AddHandler Me.Text18.GetValue, AddressOf Text18__GetValue
        Me.Text18.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text18.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text18.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text18.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text18.Interaction = Nothing
        Me.Text18.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text18.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text18.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiDateFormatService("dd/MM/yyyy", " ")
        Me.Text18.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'EndPointPrimitive11
        '
        Me.EndPointPrimitive11 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.0!, 0.2, 0.0!, 0.0!)
        Me.EndPointPrimitive11.Name = "EndPointPrimitive11"
        Me.EndPointPrimitive11.ReferenceToGuid = "8b3dbfbfe90b4b44ab59f7e977935cd9"
        Me.EndPointPrimitive11.Guid = Nothing
        Me.EndPointPrimitive11.Interaction = Nothing
        '
        'StartPointPrimitive15
        '
        Me.StartPointPrimitive15 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 0.0!, 0.0!, 0.0!)
        Me.StartPointPrimitive15.Name = "StartPointPrimitive15"
        Me.StartPointPrimitive15.ReferenceToGuid = "f19c1df4f9364f27b340331a446f2f56"
        Me.StartPointPrimitive15.Guid = Nothing
        Me.StartPointPrimitive15.Interaction = Nothing
        '
        'EndPointPrimitive15
        '
        Me.EndPointPrimitive15 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 0.2, 0.0!, 0.0!)
        Me.EndPointPrimitive15.Name = "EndPointPrimitive15"
        Me.EndPointPrimitive15.ReferenceToGuid = "f19c1df4f9364f27b340331a446f2f56"
        Me.EndPointPrimitive15.Guid = Nothing
        Me.EndPointPrimitive15.Interaction = Nothing
        '
        'StartPointPrimitive7
        '
        Me.StartPointPrimitive7 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.78, 0.0!, 0.0!, 0.0!)
        Me.StartPointPrimitive7.Name = "StartPointPrimitive7"
        Me.StartPointPrimitive7.ReferenceToGuid = "80e7fa7612cf43de8853973511ec3cea"
        Me.StartPointPrimitive7.Guid = Nothing
        Me.StartPointPrimitive7.Interaction = Nothing
        '
        'StartPointPrimitive17
        '
        Me.StartPointPrimitive17 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.46, 0.01, 0.0!, 0.0!)
        Me.StartPointPrimitive17.Name = "StartPointPrimitive17"
        Me.StartPointPrimitive17.ReferenceToGuid = "1b61330be2604691b4a019b51fcfb6c6"
        Me.StartPointPrimitive17.Guid = Nothing
        Me.StartPointPrimitive17.Interaction = Nothing
        '
        'EndPointPrimitive17
        '
        Me.EndPointPrimitive17 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.46, 0.21, 0.0!, 0.0!)
        Me.EndPointPrimitive17.Name = "EndPointPrimitive17"
        Me.EndPointPrimitive17.ReferenceToGuid = "1b61330be2604691b4a019b51fcfb6c6"
        Me.EndPointPrimitive17.Guid = Nothing
        Me.EndPointPrimitive17.Interaction = Nothing
        '
        'EndPointPrimitive6
        '
        Me.EndPointPrimitive6 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.5, 0.19, 0.0!, 0.0!)
        Me.EndPointPrimitive6.Name = "EndPointPrimitive6"
        Me.EndPointPrimitive6.ReferenceToGuid = "4a36cafe699e49d9876f0b11a4042bd4"
        Me.EndPointPrimitive6.Guid = Nothing
        Me.EndPointPrimitive6.Interaction = Nothing
        '
        'StartPointPrimitive9
        '
        Me.StartPointPrimitive9 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.24, 0.0!, 0.0!, 0.0!)
        Me.StartPointPrimitive9.Name = "StartPointPrimitive9"
        Me.StartPointPrimitive9.ReferenceToGuid = "13df24cbb01641f6b3c81939b8dd3b62"
        Me.StartPointPrimitive9.Guid = Nothing
        Me.StartPointPrimitive9.Interaction = Nothing
        '
        'EndPointPrimitive12
        '
        Me.EndPointPrimitive12 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.64, 0.2, 0.0!, 0.0!)
        Me.EndPointPrimitive12.Name = "EndPointPrimitive12"
        Me.EndPointPrimitive12.ReferenceToGuid = "14e38244639947159817240634da96d5"
        Me.EndPointPrimitive12.Guid = Nothing
        Me.EndPointPrimitive12.Interaction = Nothing
        '
        'StartPointPrimitive18
        '
        Me.StartPointPrimitive18 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.25, 0.0!, 0.0!, 0.0!)
        Me.StartPointPrimitive18.Name = "StartPointPrimitive18"
        Me.StartPointPrimitive18.ReferenceToGuid = "765e93dbf2f949cd8b886bf01528c11a"
        Me.StartPointPrimitive18.Guid = Nothing
        Me.StartPointPrimitive18.Interaction = Nothing
        '
        'HorizontalLine3
        '
        Me.HorizontalLine3 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 0.2, 7.14, 0.01)
        Me.HorizontalLine3.Color = System.Drawing.Color.Black
        Me.HorizontalLine3.Name = "HorizontalLine3"
        Me.HorizontalLine3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine3.Guid = Nothing
        Me.HorizontalLine3.Interaction = Nothing
        Me.HorizontalLine3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive11
        '
        Me.StartPointPrimitive11 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.0!, 0.0!, 0.0!, 0.0!)
        Me.StartPointPrimitive11.Name = "StartPointPrimitive11"
        Me.StartPointPrimitive11.ReferenceToGuid = "8b3dbfbfe90b4b44ab59f7e977935cd9"
        Me.StartPointPrimitive11.Guid = Nothing
        Me.StartPointPrimitive11.Interaction = Nothing
        '
        'StartPointPrimitive6
        '
        Me.StartPointPrimitive6 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.5, -0.01, 0.0!, 0.0!)
        Me.StartPointPrimitive6.Name = "StartPointPrimitive6"
        Me.StartPointPrimitive6.ReferenceToGuid = "4a36cafe699e49d9876f0b11a4042bd4"
        Me.StartPointPrimitive6.Guid = Nothing
        Me.StartPointPrimitive6.Interaction = Nothing
        '
        'EndPointPrimitive9
        '
        Me.EndPointPrimitive9 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.24, 0.2, 0.0!, 0.0!)
        Me.EndPointPrimitive9.Name = "EndPointPrimitive9"
        Me.EndPointPrimitive9.ReferenceToGuid = "13df24cbb01641f6b3c81939b8dd3b62"
        Me.EndPointPrimitive9.Guid = Nothing
        Me.EndPointPrimitive9.Interaction = Nothing
        '
        'StartPointPrimitive12
        '
        Me.StartPointPrimitive12 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.64, 0.0!, 0.0!, 0.0!)
        Me.StartPointPrimitive12.Name = "StartPointPrimitive12"
        Me.StartPointPrimitive12.ReferenceToGuid = "14e38244639947159817240634da96d5"
        Me.StartPointPrimitive12.Guid = Nothing
        Me.StartPointPrimitive12.Interaction = Nothing
        '
        'StartPointPrimitive16
        '
        Me.StartPointPrimitive16 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.9, 0.0!, 0.0!, 0.0!)
        Me.StartPointPrimitive16.Name = "StartPointPrimitive16"
        Me.StartPointPrimitive16.ReferenceToGuid = "64e5cb2aca394ea6a53bd36446ebe6ac"
        Me.StartPointPrimitive16.Guid = Nothing
        Me.StartPointPrimitive16.Interaction = Nothing
        '
        'EndPointPrimitive16
        '
        Me.EndPointPrimitive16 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.9, 0.2, 0.0!, 0.0!)
        Me.EndPointPrimitive16.Name = "EndPointPrimitive16"
        Me.EndPointPrimitive16.ReferenceToGuid = "64e5cb2aca394ea6a53bd36446ebe6ac"
        Me.EndPointPrimitive16.Guid = Nothing
        Me.EndPointPrimitive16.Interaction = Nothing
        '
        'EndPointPrimitive18
        '
        Me.EndPointPrimitive18 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.25, 0.2, 0.0!, 0.0!)
        Me.EndPointPrimitive18.Name = "EndPointPrimitive18"
        Me.EndPointPrimitive18.ReferenceToGuid = "765e93dbf2f949cd8b886bf01528c11a"
        Me.EndPointPrimitive18.Guid = Nothing
        Me.EndPointPrimitive18.Interaction = Nothing
        '
        'EndPointPrimitive7
        '
        Me.EndPointPrimitive7 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.78, 0.2, 0.0!, 0.0!)
        Me.EndPointPrimitive7.Name = "EndPointPrimitive7"
        Me.EndPointPrimitive7.ReferenceToGuid = "80e7fa7612cf43de8853973511ec3cea"
        Me.EndPointPrimitive7.Guid = Nothing
        Me.EndPointPrimitive7.Interaction = Nothing
        Me.Data1.DataRelationName = Nothing
        Me.Data1.Guid = Nothing
        Me.Data1.Interaction = Nothing
        Me.Data1.MasterComponent = Nothing
        '
        'ReportSummary1
        '
        Me.ReportSummary1 = New Stimulsoft.Report.Components.StiReportSummaryBand()
        Me.ReportSummary1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0!, 2.6, 7.49, 0.28)
        Me.ReportSummary1.Name = "ReportSummary1"
        Me.ReportSummary1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.ReportSummary1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text41
        '
        Me.Text41 = New Stimulsoft.Report.Components.StiText()
        Me.Text41.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.56, 0.0!, 0.9, 0.2)
        Me.Text41.Guid = "04830925d3f546d8975bc2d4acd857a8"
        Me.Text41.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text41.Name = "Text41"
        AddHandler Me.Text41.GetValue, AddressOf Text41__GetValue
        Me.Text41.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text41.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text41.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text41.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text41.Interaction = Nothing
        Me.Text41.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text41.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text41.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text41.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text8
        '
        Me.Text8 = New Stimulsoft.Report.Components.StiText()
        Me.Text8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.9, 0.02, 0.64, 0.18)
        Me.Text8.Guid = "886732914a044713bb8e988f835eb712"
        Me.Text8.Name = "Text8"
        AddHandler Me.Text8.GetValue, AddressOf Text8__GetValue
        Me.Text8.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text8.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text8.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text8.Interaction = Nothing
        Me.Text8.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text8.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text8.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text11
        '
        Me.Text11 = New Stimulsoft.Report.Components.StiText()
        Me.Text11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.48, 0.0!, 0.76, 0.2)
        Me.Text11.Guid = "427f67ee2a4f4362b897e48271770ce9"
        Me.Text11.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text11.Name = "Text11"
        AddHandler Me.Text11.GetValue, AddressOf Text11__GetValue
        Me.Text11.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text11.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text11.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text11.Interaction = Nothing
        Me.Text11.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text11.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text11.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text11.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.ReportSummary1.Guid = Nothing
        Me.ReportSummary1.Interaction = Nothing
        '
        'VerticalLine1
        '
        Me.VerticalLine1 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 1.58, 0.01, 0.2)
        Me.VerticalLine1.Color = System.Drawing.Color.Black
        Me.VerticalLine1.Guid = "985d807649ee4f46938281f2c7521a43"
        Me.VerticalLine1.Name = "VerticalLine1"
        Me.VerticalLine1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine1.Interaction = Nothing
        Me.VerticalLine1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine2
        '
        Me.VerticalLine2 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.5, 1.58, 0.01, 0.2)
        Me.VerticalLine2.Color = System.Drawing.Color.Black
        Me.VerticalLine2.Guid = "21ab6bddaced4be1826f7b9e25d3ec9d"
        Me.VerticalLine2.Name = "VerticalLine2"
        Me.VerticalLine2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine2.Interaction = Nothing
        Me.VerticalLine2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine3
        '
        Me.VerticalLine3 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.0!, 1.58, 0.01, 0.2)
        Me.VerticalLine3.Color = System.Drawing.Color.Black
        Me.VerticalLine3.Guid = "6af03a14e67f456580acf16b29fb703b"
        Me.VerticalLine3.Name = "VerticalLine3"
        Me.VerticalLine3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine3.Interaction = Nothing
        Me.VerticalLine3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine4
        '
        Me.VerticalLine4 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.78, 1.58, 0.01, 0.2)
        Me.VerticalLine4.Color = System.Drawing.Color.Black
        Me.VerticalLine4.Guid = "e199d5e217c847999f449826500b4c8a"
        Me.VerticalLine4.Name = "VerticalLine4"
        Me.VerticalLine4.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine4.Interaction = Nothing
        Me.VerticalLine4.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine5
        '
        Me.VerticalLine5 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.46, 1.58, 0.01, 0.2)
        Me.VerticalLine5.Color = System.Drawing.Color.Black
        Me.VerticalLine5.Guid = "725c8f765243486cb58b906f5d5e0ce5"
        Me.VerticalLine5.Name = "VerticalLine5"
        Me.VerticalLine5.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine5.Interaction = Nothing
        Me.VerticalLine5.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive12
        '
        Me.VerticalLinePrimitive12 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.78, 2.1, 0.01, 0.2)
        Me.VerticalLinePrimitive12.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive12.Guid = "80e7fa7612cf43de8853973511ec3cea"
        Me.VerticalLinePrimitive12.Name = "VerticalLinePrimitive12"
        Me.VerticalLinePrimitive12.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.VerticalLinePrimitive12.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive12.Interaction = Nothing
        Me.VerticalLinePrimitive12.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine10
        '
        Me.VerticalLine10 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.0!, 2.1, 0.01, 0.2)
        Me.VerticalLine10.Color = System.Drawing.Color.Black
        Me.VerticalLine10.Guid = "8b3dbfbfe90b4b44ab59f7e977935cd9"
        Me.VerticalLine10.Name = "VerticalLine10"
        Me.VerticalLine10.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.VerticalLine10.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine10.Interaction = Nothing
        Me.VerticalLine10.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine14
        '
        Me.VerticalLine14 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 2.1, 0.01, 0.2)
        Me.VerticalLine14.Color = System.Drawing.Color.Black
        Me.VerticalLine14.Guid = "f19c1df4f9364f27b340331a446f2f56"
        Me.VerticalLine14.Name = "VerticalLine14"
        Me.VerticalLine14.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.VerticalLine14.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine14.Interaction = Nothing
        Me.VerticalLine14.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive2
        '
        Me.VerticalLinePrimitive2 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.46, 2.11, 0.01, 0.2)
        Me.VerticalLinePrimitive2.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive2.Guid = "1b61330be2604691b4a019b51fcfb6c6"
        Me.VerticalLinePrimitive2.Name = "VerticalLinePrimitive2"
        Me.VerticalLinePrimitive2.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.VerticalLinePrimitive2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.InitializeComponent2()
    End Sub

    Public Sub InitializeComponent2()
        Me.VerticalLinePrimitive2.Interaction = Nothing
        Me.VerticalLinePrimitive2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive1
        '
        Me.VerticalLinePrimitive1 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.5, 2.09, 0.01, 0.2)
        Me.VerticalLinePrimitive1.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive1.Guid = "4a36cafe699e49d9876f0b11a4042bd4"
        Me.VerticalLinePrimitive1.Name = "VerticalLinePrimitive1"
        Me.VerticalLinePrimitive1.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.VerticalLinePrimitive1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive1.Interaction = Nothing
        Me.VerticalLinePrimitive1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive3
        '
        Me.VerticalLinePrimitive3 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.24, 1.58, 0.01, 0.2)
        Me.VerticalLinePrimitive3.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive3.Guid = "26b9f44434b84163a9c90a85c6257dd0"
        Me.VerticalLinePrimitive3.Name = "VerticalLinePrimitive3"
        Me.VerticalLinePrimitive3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive3.Interaction = Nothing
        Me.VerticalLinePrimitive3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive4
        '
        Me.VerticalLinePrimitive4 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.24, 2.1, 0.01, 0.2)
        Me.VerticalLinePrimitive4.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive4.Guid = "13df24cbb01641f6b3c81939b8dd3b62"
        Me.VerticalLinePrimitive4.Name = "VerticalLinePrimitive4"
        Me.VerticalLinePrimitive4.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.VerticalLinePrimitive4.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive4.Interaction = Nothing
        Me.VerticalLinePrimitive4.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive5
        '
        Me.VerticalLinePrimitive5 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.9, 1.58, 0.01, 0.2)
        Me.VerticalLinePrimitive5.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive5.Guid = "13f7f787304246828326f1467c70b6db"
        Me.VerticalLinePrimitive5.Name = "VerticalLinePrimitive5"
        Me.VerticalLinePrimitive5.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive5.Interaction = Nothing
        Me.VerticalLinePrimitive5.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive6
        '
        Me.VerticalLinePrimitive6 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.64, 2.1, 0.01, 0.2)
        Me.VerticalLinePrimitive6.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive6.Guid = "14e38244639947159817240634da96d5"
        Me.VerticalLinePrimitive6.Name = "VerticalLinePrimitive6"
        Me.VerticalLinePrimitive6.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.VerticalLinePrimitive6.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive6.Interaction = Nothing
        Me.VerticalLinePrimitive6.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive7
        '
        Me.VerticalLinePrimitive7 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.64, 1.59, 0.01, 0.2)
        Me.VerticalLinePrimitive7.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive7.Guid = "ae5b27b9781c48e486a46078164db972"
        Me.VerticalLinePrimitive7.Name = "VerticalLinePrimitive7"
        Me.VerticalLinePrimitive7.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive7.Interaction = Nothing
        Me.VerticalLinePrimitive7.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive8
        '
        Me.VerticalLinePrimitive8 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.25, 1.58, 0.01, 0.2)
        Me.VerticalLinePrimitive8.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive8.Guid = "62e273f47ccf4855b4ad5d054c6eb54f"
        Me.VerticalLinePrimitive8.Name = "VerticalLinePrimitive8"
        Me.VerticalLinePrimitive8.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive8.Interaction = Nothing
        Me.VerticalLinePrimitive8.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive9
        '
        Me.VerticalLinePrimitive9 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.9, 2.1, 0.01, 0.2)
        Me.VerticalLinePrimitive9.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive9.Guid = "64e5cb2aca394ea6a53bd36446ebe6ac"
        Me.VerticalLinePrimitive9.Name = "VerticalLinePrimitive9"
        Me.VerticalLinePrimitive9.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.VerticalLinePrimitive9.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive9.Interaction = Nothing
        Me.VerticalLinePrimitive9.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive10
        '
        Me.VerticalLinePrimitive10 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.25, 2.1, 0.01, 0.2)
        Me.VerticalLinePrimitive10.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive10.Guid = "765e93dbf2f949cd8b886bf01528c11a"
        Me.VerticalLinePrimitive10.Name = "VerticalLinePrimitive10"
        Me.VerticalLinePrimitive10.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.VerticalLinePrimitive10.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive10.Interaction = Nothing
        Me.VerticalLinePrimitive10.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'Page1
        '
        Me.Page1.ExcelSheetValue = Nothing
        Me.Page1.Interaction = Nothing
        Me.Page1.Margins = New Stimulsoft.Report.Components.StiMargins(0.39, 0.39, 0.39, 0.39)


        Me.Page1_Watermark = New Stimulsoft.Report.Components.StiWatermark()
        Me.Page1_Watermark.Font = New System.Drawing.Font("Arial", 100.0!)
        Me.Page1_Watermark.Image = Nothing
        Me.Page1_Watermark.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer)))
        '
        'PrinterSettings
        '
        Me.Report_PrinterSettings = New Stimulsoft.Report.Print.StiPrinterSettings()
        Me.PrinterSettings = Me.Report_PrinterSettings

        '
        'Page1
        '
        Me.Page1.Report = Me
        Me.Page1.Watermark = Me.Page1_Watermark
        '
        'Lista_contracte
        '
        Me.Lista_contracte.Page = Me.Page1
        Me.Lista_contracte.Parent = Me.Page1
        '
        'Text2
        '
        Me.Text2.Page = Me.Page1
        Me.Text2.Parent = Me.Lista_contracte
        '
        'Text46
        '
        Me.Text46.Page = Me.Page1
        Me.Text46.Parent = Me.Lista_contracte
        '
        'Text27
        '
        Me.Text27.Page = Me.Page1
        Me.Text27.Parent = Me.Lista_contracte
        '
        'Text4
        '
        Me.Text4.Page = Me.Page1
        Me.Text4.Parent = Me.Lista_contracte
        '
        'Text47
        '
        Me.Text47.Page = Me.Page1
        Me.Text47.Parent = Me.Lista_contracte
        '
        'PageFooter1
        '
        Me.PageFooter1.Page = Me.Page1
        Me.PageFooter1.Parent = Me.Page1
        '
        'Text44
        '
        Me.Text44.Page = Me.Page1
        Me.Text44.Parent = Me.PageFooter1
        '
        'Text45
        '
        Me.Text45.Page = Me.Page1
        Me.Text45.Parent = Me.PageFooter1
        '
        'PageHeaderBand1
        '
        Me.PageHeaderBand1.Page = Me.Page1
        Me.PageHeaderBand1.Parent = Me.Page1
        '
        'Text3
        '
        Me.Text3.Page = Me.Page1
        Me.Text3.Parent = Me.PageHeaderBand1
        '
        'Text5
        '
        Me.Text5.Page = Me.Page1
        Me.Text5.Parent = Me.PageHeaderBand1
        '
        'Text9
        '
        Me.Text9.Page = Me.Page1
        Me.Text9.Parent = Me.PageHeaderBand1
        '
        'Text6
        '
        Me.Text6.Page = Me.Page1
        Me.Text6.Parent = Me.PageHeaderBand1
        '
        'Text15
        '
        Me.Text15.Page = Me.Page1
        Me.Text15.Parent = Me.PageHeaderBand1
        '
        'Text14
        '
        Me.Text14.Page = Me.Page1
        Me.Text14.Parent = Me.PageHeaderBand1
        '
        'Text7
        '
        Me.Text7.Page = Me.Page1
        Me.Text7.Parent = Me.PageHeaderBand1
        '
        'Text13
        '
        Me.Text13.Page = Me.Page1
        Me.Text13.Parent = Me.PageHeaderBand1
        '
        'HorizontalLine1
        '
        Me.HorizontalLine1.Page = Me.Page1
        Me.HorizontalLine1.Parent = Me.PageHeaderBand1
        '
        'StartPointPrimitive1
        '
        Me.StartPointPrimitive1.Page = Me.Page1
        Me.StartPointPrimitive1.Parent = Me.PageHeaderBand1
        '
        'EndPointPrimitive1
        '
        Me.EndPointPrimitive1.Page = Me.Page1
        Me.EndPointPrimitive1.Parent = Me.PageHeaderBand1
        '
        'StartPointPrimitive2
        '
        Me.StartPointPrimitive2.Page = Me.Page1
        Me.StartPointPrimitive2.Parent = Me.PageHeaderBand1
        '
        'EndPointPrimitive2
        '
        Me.EndPointPrimitive2.Page = Me.Page1
        Me.EndPointPrimitive2.Parent = Me.PageHeaderBand1
        '
        'StartPointPrimitive3
        '
        Me.StartPointPrimitive3.Page = Me.Page1
        Me.StartPointPrimitive3.Parent = Me.PageHeaderBand1
        '
        'EndPointPrimitive3
        '
        Me.EndPointPrimitive3.Page = Me.Page1
        Me.EndPointPrimitive3.Parent = Me.PageHeaderBand1
        '
        'StartPointPrimitive4
        '
        Me.StartPointPrimitive4.Page = Me.Page1
        Me.StartPointPrimitive4.Parent = Me.PageHeaderBand1
        '
        'EndPointPrimitive4
        '
        Me.EndPointPrimitive4.Page = Me.Page1
        Me.EndPointPrimitive4.Parent = Me.PageHeaderBand1
        '
        'StartPointPrimitive5
        '
        Me.StartPointPrimitive5.Page = Me.Page1
        Me.StartPointPrimitive5.Parent = Me.PageHeaderBand1
        '
        'EndPointPrimitive5
        '
        Me.EndPointPrimitive5.Page = Me.Page1
        Me.EndPointPrimitive5.Parent = Me.PageHeaderBand1
        '
        'HorizontalLine2
        '
        Me.HorizontalLine2.Page = Me.Page1
        Me.HorizontalLine2.Parent = Me.PageHeaderBand1
        '
        'StartPointPrimitive8
        '
        Me.StartPointPrimitive8.Page = Me.Page1
        Me.StartPointPrimitive8.Parent = Me.PageHeaderBand1
        '
        'EndPointPrimitive8
        '
        Me.EndPointPrimitive8.Page = Me.Page1
        Me.EndPointPrimitive8.Parent = Me.PageHeaderBand1
        '
        'StartPointPrimitive10
        '
        Me.StartPointPrimitive10.Page = Me.Page1
        Me.StartPointPrimitive10.Parent = Me.PageHeaderBand1
        '
        'EndPointPrimitive10
        '
        Me.EndPointPrimitive10.Page = Me.Page1
        Me.EndPointPrimitive10.Parent = Me.PageHeaderBand1
        '
        'StartPointPrimitive13
        '
        Me.StartPointPrimitive13.Page = Me.Page1
        Me.StartPointPrimitive13.Parent = Me.PageHeaderBand1
        '
        'EndPointPrimitive13
        '
        Me.EndPointPrimitive13.Page = Me.Page1
        Me.EndPointPrimitive13.Parent = Me.PageHeaderBand1
        '
        'StartPointPrimitive14
        '
        Me.StartPointPrimitive14.Page = Me.Page1
        Me.StartPointPrimitive14.Parent = Me.PageHeaderBand1
        '
        'EndPointPrimitive14
        '
        Me.EndPointPrimitive14.Page = Me.Page1
        Me.EndPointPrimitive14.Parent = Me.PageHeaderBand1
        '
        'Data1
        '
        Me.Data1.Page = Me.Page1
        Me.Data1.Parent = Me.Page1
        '
        'Text26
        '
        Me.Text26.Page = Me.Page1
        Me.Text26.Parent = Me.Data1
        '
        'Text1
        '
        Me.Text1.Page = Me.Page1
        Me.Text1.Parent = Me.Data1
        '
        'Text33
        '
        Me.Text33.Page = Me.Page1
        Me.Text33.Parent = Me.Data1
        '
        'Text10
        '
        Me.Text10.Page = Me.Page1
        Me.Text10.Parent = Me.Data1
        '
        'Text17
        '
        Me.Text17.Page = Me.Page1
        Me.Text17.Parent = Me.Data1
        '
        'Text16
        '
        Me.Text16.Page = Me.Page1
        Me.Text16.Parent = Me.Data1
        '
        'Text12
        '
        Me.Text12.Page = Me.Page1
        Me.Text12.Parent = Me.Data1
        '
        'Text18
        '
        Me.Text18.Page = Me.Page1
        Me.Text18.Parent = Me.Data1
        '
        'EndPointPrimitive11
        '
        Me.EndPointPrimitive11.Page = Me.Page1
        Me.EndPointPrimitive11.Parent = Me.Data1
        '
        'StartPointPrimitive15
        '
        Me.StartPointPrimitive15.Page = Me.Page1
        Me.StartPointPrimitive15.Parent = Me.Data1
        '
        'EndPointPrimitive15
        '
        Me.EndPointPrimitive15.Page = Me.Page1
        Me.EndPointPrimitive15.Parent = Me.Data1
        '
        'StartPointPrimitive7
        '
        Me.StartPointPrimitive7.Page = Me.Page1
        Me.StartPointPrimitive7.Parent = Me.Data1
        '
        'StartPointPrimitive17
        '
        Me.StartPointPrimitive17.Page = Me.Page1
        Me.StartPointPrimitive17.Parent = Me.Data1
        '
        'EndPointPrimitive17
        '
        Me.EndPointPrimitive17.Page = Me.Page1
        Me.EndPointPrimitive17.Parent = Me.Data1
        '
        'EndPointPrimitive6
        '
        Me.EndPointPrimitive6.Page = Me.Page1
        Me.EndPointPrimitive6.Parent = Me.Data1
        '
        'StartPointPrimitive9
        '
        Me.StartPointPrimitive9.Page = Me.Page1
        Me.StartPointPrimitive9.Parent = Me.Data1
        '
        'EndPointPrimitive12
        '
        Me.EndPointPrimitive12.Page = Me.Page1
        Me.EndPointPrimitive12.Parent = Me.Data1
        '
        'StartPointPrimitive18
        '
        Me.StartPointPrimitive18.Page = Me.Page1
        Me.StartPointPrimitive18.Parent = Me.Data1
        '
        'HorizontalLine3
        '
        Me.HorizontalLine3.Page = Me.Page1
        Me.HorizontalLine3.Parent = Me.Data1
        '
        'StartPointPrimitive11
        '
        Me.StartPointPrimitive11.Page = Me.Page1
        Me.StartPointPrimitive11.Parent = Me.Data1
        '
        'StartPointPrimitive6
        '
        Me.StartPointPrimitive6.Page = Me.Page1
        Me.StartPointPrimitive6.Parent = Me.Data1
        '
        'EndPointPrimitive9
        '
        Me.EndPointPrimitive9.Page = Me.Page1
        Me.EndPointPrimitive9.Parent = Me.Data1
        '
        'StartPointPrimitive12
        '
        Me.StartPointPrimitive12.Page = Me.Page1
        Me.StartPointPrimitive12.Parent = Me.Data1
        '
        'StartPointPrimitive16
        '
        Me.StartPointPrimitive16.Page = Me.Page1
        Me.StartPointPrimitive16.Parent = Me.Data1
        '
        'EndPointPrimitive16
        '
        Me.EndPointPrimitive16.Page = Me.Page1
        Me.EndPointPrimitive16.Parent = Me.Data1
        '
        'EndPointPrimitive18
        '
        Me.EndPointPrimitive18.Page = Me.Page1
        Me.EndPointPrimitive18.Parent = Me.Data1
        '
        'EndPointPrimitive7
        '
        Me.EndPointPrimitive7.Page = Me.Page1
        Me.EndPointPrimitive7.Parent = Me.Data1
        '
        'ReportSummary1
        '
        Me.ReportSummary1.Page = Me.Page1
        Me.ReportSummary1.Parent = Me.Page1
        '
        'Text41
        '
        Me.Text41.Page = Me.Page1
        Me.Text41.Parent = Me.ReportSummary1
        '
        'Text8
        '
        Me.Text8.Page = Me.Page1
        Me.Text8.Parent = Me.ReportSummary1
        '
        'Text11
        '
        Me.Text11.Page = Me.Page1
        Me.Text11.Parent = Me.ReportSummary1
        '
        'VerticalLine1
        '
        Me.VerticalLine1.Page = Me.Page1
        Me.VerticalLine1.Parent = Me.Page1
        '
        'VerticalLine2
        '
        Me.VerticalLine2.Page = Me.Page1
        Me.VerticalLine2.Parent = Me.Page1
        '
        'VerticalLine3
        '
        Me.VerticalLine3.Page = Me.Page1
        Me.VerticalLine3.Parent = Me.Page1
        '
        'VerticalLine4
        '
        Me.VerticalLine4.Page = Me.Page1
        Me.VerticalLine4.Parent = Me.Page1
        '
        'VerticalLine5
        '
        Me.VerticalLine5.Page = Me.Page1
        Me.VerticalLine5.Parent = Me.Page1
        '
        'VerticalLinePrimitive12
        '
        Me.VerticalLinePrimitive12.Page = Me.Page1
        Me.VerticalLinePrimitive12.Parent = Me.Page1
        '
        'VerticalLine10
        '
        Me.VerticalLine10.Page = Me.Page1
        Me.VerticalLine10.Parent = Me.Page1
        '
        'VerticalLine14
        '
        Me.VerticalLine14.Page = Me.Page1
        Me.VerticalLine14.Parent = Me.Page1
        '
        'VerticalLinePrimitive2
        '
        Me.VerticalLinePrimitive2.Page = Me.Page1
        Me.VerticalLinePrimitive2.Parent = Me.Page1
        '
        'VerticalLinePrimitive1
        '
        Me.VerticalLinePrimitive1.Page = Me.Page1
        Me.VerticalLinePrimitive1.Parent = Me.Page1
        '
        'VerticalLinePrimitive3
        '
        Me.VerticalLinePrimitive3.Page = Me.Page1
        Me.VerticalLinePrimitive3.Parent = Me.Page1
        '
        'VerticalLinePrimitive4
        '
        Me.VerticalLinePrimitive4.Page = Me.Page1
        Me.VerticalLinePrimitive4.Parent = Me.Page1
        '
        'VerticalLinePrimitive5
        '
        Me.VerticalLinePrimitive5.Page = Me.Page1
        Me.VerticalLinePrimitive5.Parent = Me.Page1
        '
        'VerticalLinePrimitive6
        '
        Me.VerticalLinePrimitive6.Page = Me.Page1
        Me.VerticalLinePrimitive6.Parent = Me.Page1
        '
        'VerticalLinePrimitive7
        '
        Me.VerticalLinePrimitive7.Page = Me.Page1
        Me.VerticalLinePrimitive7.Parent = Me.Page1
        '
        'VerticalLinePrimitive8
        '
        Me.VerticalLinePrimitive8.Page = Me.Page1
        Me.VerticalLinePrimitive8.Parent = Me.Page1
        '
        'VerticalLinePrimitive9
        '
        Me.VerticalLinePrimitive9.Page = Me.Page1
        Me.VerticalLinePrimitive9.Parent = Me.Page1
        '
        'VerticalLinePrimitive10
        '
        Me.VerticalLinePrimitive10.Page = Me.Page1
        Me.VerticalLinePrimitive10.Parent = Me.Page1
        '
        'Events
        '
        AddHandler Me.Data1.BeginRender, AddressOf Data1__BeginRender
        AddHandler Me.Data1.EndRender, AddressOf Data1__EndRender
        AddHandler Me.Data1.Rendering, AddressOf Data1__Rendering
        AddHandler Me.EndRender, AddressOf ReportWordsToEnd__EndRender
        '
        'AggregateFunctions
        '
        Me.AggregateFunctions = New Object() {Me.Text41_Sum, Me.Text11_Sum}
        '
        'Lista_contracte
        '
        Me.Lista_contracte.Components.Clear()
        Me.Lista_contracte.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text2, Me.Text46, Me.Text27, Me.Text4, Me.Text47})
        '
        'PageFooter1
        '
        Me.PageFooter1.Components.Clear()
        Me.PageFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text44, Me.Text45})
        '
        'PageHeaderBand1
        '
        Me.PageHeaderBand1.Components.Clear()
        Me.PageHeaderBand1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text3, Me.Text5, Me.Text9, Me.Text6, Me.Text15, Me.Text14, Me.Text7, Me.Text13, Me.HorizontalLine1, Me.StartPointPrimitive1, Me.EndPointPrimitive1, Me.StartPointPrimitive2, Me.EndPointPrimitive2, Me.StartPointPrimitive3, Me.EndPointPrimitive3, Me.StartPointPrimitive4, Me.EndPointPrimitive4, Me.StartPointPrimitive5, Me.EndPointPrimitive5, Me.HorizontalLine2, Me.StartPointPrimitive8, Me.EndPointPrimitive8, Me.StartPointPrimitive10, Me.EndPointPrimitive10, Me.StartPointPrimitive13, Me.EndPointPrimitive13, Me.StartPointPrimitive14, Me.EndPointPrimitive14})
        '
        'Data1
        '
        Me.Data1.Components.Clear()
        Me.Data1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text26, Me.Text1, Me.Text33, Me.Text10, Me.Text17, Me.Text16, Me.Text12, Me.Text18, Me.EndPointPrimitive11, Me.StartPointPrimitive15, Me.EndPointPrimitive15, Me.StartPointPrimitive7, Me.StartPointPrimitive17, Me.EndPointPrimitive17, Me.EndPointPrimitive6, Me.StartPointPrimitive9, Me.EndPointPrimitive12, Me.StartPointPrimitive18, Me.HorizontalLine3, Me.StartPointPrimitive11, Me.StartPointPrimitive6, Me.EndPointPrimitive9, Me.StartPointPrimitive12, Me.StartPointPrimitive16, Me.EndPointPrimitive16, Me.EndPointPrimitive18, Me.EndPointPrimitive7})
        '
        'ReportSummary1
        '
        Me.ReportSummary1.Components.Clear()
        Me.ReportSummary1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text41, Me.Text8, Me.Text11})
        '
        'Page1
        '
        Me.Page1.Components.Clear()
        Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Lista_contracte, Me.PageFooter1, Me.PageHeaderBand1, Me.Data1, Me.ReportSummary1, Me.VerticalLine1, Me.VerticalLine2, Me.VerticalLine3, Me.VerticalLine4, Me.VerticalLine5, Me.VerticalLinePrimitive12, Me.VerticalLine10, Me.VerticalLine14, Me.VerticalLinePrimitive2, Me.VerticalLinePrimitive1, Me.VerticalLinePrimitive3, Me.VerticalLinePrimitive4, Me.VerticalLinePrimitive5, Me.VerticalLinePrimitive6, Me.VerticalLinePrimitive7, Me.VerticalLinePrimitive8, Me.VerticalLinePrimitive9, Me.VerticalLinePrimitive10})
        '
        'Pages
        '
        Me.Pages.Clear()
        Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})
        '
        'wtbl
        '
        Me.wtbl.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("DENUMIRE", "DENUMIRE", "DENUMIRE", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("NR", "NR", "NR", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("SUMA", "SUMA", "SUMA", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("SUMAF", "SUMAF", "SUMAF", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("ACTIV", "ACTIV", "ACTIV", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("CIF", "CIF", "CIF", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DATA", "DATA", "DATA", GetType(Date)), New Stimulsoft.Report.Dictionary.StiDataColumn("DEXPIR", "DEXPIR", "DEXPIR", GetType(Date))})
        Me.DataSources.Add(Me.wtbl)

    End Sub
#End Region

End Class
