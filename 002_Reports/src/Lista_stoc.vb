Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components

''' <summary>
''' The designer-built report class. Layout lives in InitializeComponent. Cell text comes from the
''' GetValue handlers, and the two totals come from the StiSumDecimalFunctionService fields.
''' </summary>
Public Class Lista_stoc
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' These values are filled by the caller before rendering. An unset value prints as an empty
    ''' string after its label.
    ''' </summary>
    Public var_cf As String
    ''' <summary>
    ''' var_densoc is printed alone by Text46, and var_cf follows the "Cod fiscal : " label in
    ''' Text47. Both boxes sit in ReportTitle1, which Page1 places before the page header because
    ''' TitleBeforeHeader is set.
    ''' </summary>
    Public var_densoc As String
    Public wversDemo As Integer
    Public var_lunaRO As String
    Public var_an As String
    Public var_per As String
    ''' <summary>
    ''' InitializeComponent creates these component fields, and InitializeComponent2 links them into
    ''' a tree. A band's Components list and each child's Parent must agree. For example, Text18
    ''' belongs to GroupFooterBand1 in both places.
    ''' </summary>
    Public Page1 As Stimulsoft.Report.Components.StiPage
    Public ReportTitle1 As Stimulsoft.Report.Components.StiReportTitleBand
    Public Text7 As Stimulsoft.Report.Components.StiText
    Public Text46 As Stimulsoft.Report.Components.StiText
    Public Text47 As Stimulsoft.Report.Components.StiText
    Public PageFooter1 As Stimulsoft.Report.Components.StiPageFooterBand
    Public Text44 As Stimulsoft.Report.Components.StiText
    Public Text45 As Stimulsoft.Report.Components.StiText
    Public PageHeader1 As Stimulsoft.Report.Components.StiPageHeaderBand
    Public Text3 As Stimulsoft.Report.Components.StiText
    Public Text4 As Stimulsoft.Report.Components.StiText
    Public Text5 As Stimulsoft.Report.Components.StiText
    Public Text28 As Stimulsoft.Report.Components.StiText
    Public Text23 As Stimulsoft.Report.Components.StiText
    Public Text19 As Stimulsoft.Report.Components.StiText
    Public Text12 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Start and end point primitives come in pairs that share a ReferenceToGuid with a line or
    ''' rectangle placed directly on Page1. For example, StartPointPrimitive2 and EndPointPrimitive2
    ''' carry VerticalLine1's Guid. Changing a line's Guid without changing its two points breaks
    ''' that link.
    ''' </summary>
    Public EndPointPrimitive1 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive2 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive2 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive3 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive3 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive5 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive5 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive6 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive6 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive9 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive9 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive11 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive11 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive1 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive13 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive13 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public Text6 As Stimulsoft.Report.Components.StiText
    Public GroupHeader2 As Stimulsoft.Report.Components.StiGroupHeaderBand
    Public Text14 As Stimulsoft.Report.Components.StiText
    Public Text58 As Stimulsoft.Report.Components.StiText
    Public Text15 As Stimulsoft.Report.Components.StiText
    Public GroupHeader1 As Stimulsoft.Report.Components.StiGroupHeaderBand
    Public Text10 As Stimulsoft.Report.Components.StiText
    Public Text11 As Stimulsoft.Report.Components.StiText
    Public Data1 As Stimulsoft.Report.Components.StiDataBand
    Public Text2 As Stimulsoft.Report.Components.StiText
    Public Text8 As Stimulsoft.Report.Components.StiText
    Public Text1 As Stimulsoft.Report.Components.StiText
    Public Text9 As Stimulsoft.Report.Components.StiText
    Public Text31 As Stimulsoft.Report.Components.StiText
    Public Text13 As Stimulsoft.Report.Components.StiText
    Public Text16 As Stimulsoft.Report.Components.StiText
    Public HorizontalLinePrimitive7 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive20 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive4 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive4 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive20 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive7 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive7 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive8 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive8 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive10 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive10 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public GroupFooterBand1 As Stimulsoft.Report.Components.StiGroupFooterBand
    Public Text17 As Stimulsoft.Report.Components.StiText
    Public Text18 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Holds the account subtotal. GroupHeader1__BeginRender clears it, Data1__Rendering adds one
    ''' product per printed row, and Text18_GetValue_End reads it. It is registered in
    ''' AggregateFunctions together with Text21_Sum.
    ''' </summary>
    Public Text18_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public ReportSummaryBand1 As Stimulsoft.Report.Components.StiReportSummaryBand
    Public Text20 As Stimulsoft.Report.Components.StiText
    Public Text21 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Holds the grand total. It receives the same products as Text18_Sum but is cleared only in
    ''' Data1__BeginRender. With two accounts totalling 10.00 and 2.50, it ends at 12.50.
    ''' </summary>
    Public Text21_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Rectangle1 As Stimulsoft.Report.Components.StiRectanglePrimitive
    Public VerticalLine1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine4 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine5 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine9 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine10 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine12 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive11 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive3 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive4 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public Page1_Watermark As Stimulsoft.Report.Components.StiWatermark
    ''' <summary>
    ''' InitializeComponent2 assigns this object to the report's PrinterSettings without changing
    ''' any of its values.
    ''' </summary>
    Public Materiale_nefolosite_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings

    ''' <summary>
    ''' The constructor builds the whole layout and resets every variable field to "" or 0. A caller
    ''' must therefore set var_per, var_cf and the others after New and before rendering, or the
    ''' title lines print only their labels.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()
    End Sub

    ''' <summary>
    ''' var_per is printed as given. The caller must supply it already formatted, because
    ''' InitializeComponent sets it to "".
    ''' </summary>
    Public Sub Text7__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Lista materiale nefolosite la data  " + ToString(sender, var_per, True)
    End Sub

    ''' <summary>
    ''' No label is added here, unlike Text47, so an empty var_densoc leaves the first title line
    ''' blank.
    ''' </summary>
    Public Sub Text46__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_densoc, True)
    End Sub

    Public Sub Text47__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cod fiscal : " + ToString(sender, var_cf, True)
    End Sub

    ''' <summary>
    ''' TotalPageCount is not known until every page exists. The text is stored as a placeholder and
    ''' filled in by the report's EndRender handler.
    ''' </summary>
    Public Sub Text44__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The expression after "#%#" is never shown. Each page shows the string returned by
        ' Text44_GetValue_End once the report's EndRender handler has swapped that getter in.
        e.Value = "#%#pagina {PageNumber} din {TotalPageCount}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' PageNumber refers to the page of the copy being resolved, so the second of five pages reads
    ''' "pagina 2 din 5".
    ''' </summary>
    Public Function Text44_GetValue_End(ByVal sender As StiComponent) As String
        Return "pagina " + ToString(sender, PageNumber, True) + " din " + ToString(sender, TotalPageCount, True)
    End Function

    Public Sub Text45__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' This footer line is a constant, and the CR LF at its end is part of the value.
        e.Value = "(c) Contoso S.R.L.   www.contoso.example" & Chr(13) & Chr(10)
    End Sub

    ''' <summary>
    ''' The column captions from here to Text12 are constants. Their boxes in PageHeader1 line up by
    ''' x position with the cells in Data1, for example "Cantitate" at 4.81 above Text31 at 4.86.
    ''' Moving one caption means moving its partner cell too.
    ''' </summary>
    Public Sub Text3__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Nr.crt."
    End Sub

    Public Sub Text4__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Denumire Articol"
    End Sub

    Public Sub Text5__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The CR LF splits the caption onto two lines inside the 0.3-inch box, and the leading
        ' space is kept in the text.
        e.Value = " Cod" & Chr(13) & Chr(10) & "articol"
    End Sub

    Public Sub Text28__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The trailing CR LF is part of the caption. Text28 is the only heading with centred
        ' vertical alignment.
        e.Value = "Cantitate" & Chr(13) & Chr(10)
    End Sub

    Public Sub Text23__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Valoare"
    End Sub

    Public Sub Text19__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Pret Intrare"
    End Sub

    Public Sub Text12__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Data Intrarii"
    End Sub

    Public Sub Text6__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Text6 reads CANT without the three-decimal TextFormat that Text31 applies.
        e.Value = ToString(sender, stoc.CANT, True)
    End Sub

    ''' <summary>
    ''' Groups rows by warehouse. Data1 sorts by ID_GEST, then CONT_PROD, then DENUMIRE. Without
    ''' that sort, a warehouse would start a new group each time its rows reappeared.
    ''' </summary>
    Public Sub GroupHeader2__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        e.Value = stoc.ID_GEST
    End Sub

    Public Sub Text14__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Gestiune : "
    End Sub

    Public Sub Text58__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Text58 shows the integer warehouse code and Text15 shows its name beside it. Both read
        ' the current row of stoc when GroupHeader2 prints, so every row of one ID_GEST must carry
        ' the same DEN_GEST. Otherwise the header shows whichever row opens the group.
        e.Value = ToString(sender, stoc.ID_GEST, True)
    End Sub

    Public Sub Text15__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stoc.DEN_GEST, True)
    End Sub

    ''' <summary>
    ''' This is the inner grouping by account within each warehouse. Its footer carries the TOTAL
    ''' line.
    ''' </summary>
    Public Sub GroupHeader1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        e.Value = stoc.CONT_PROD
    End Sub

    Public Sub Text10__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cont : "
    End Sub

    Public Sub Text11__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Prints the CONT_PROD value that GroupHeader1__GetValue uses as the group key. Text10 and
        ' Text11 both draw a bottom border under it.
        e.Value = ToString(sender, stoc.CONT_PROD, True)
    End Sub

    ''' <summary>
    ''' Only rows with ALES equal to 1 are printed. Rows that fail this filter do not reach
    ''' Data1__Rendering, so they add nothing to either total.
    ''' </summary>
    Public Sub Data1__GetFilter(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiFilterEventArgs)
        ' ALES is an Integer property, converted here to Decimal and compared with 1. ALES 1 gives
        ' True, and 0, 2 or -1 give False.
        e.Value = CDec(ChangeType(stoc.ALES, GetType(Decimal), True)) = 1
    End Sub

    Public Sub Text2__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Prints the unit price through Text2's TextFormat, with three decimals and "." as the
        ' separator, so PRET_I 2.5 prints as 2.500.
        e.Value = Text2.TextFormat.Format(CheckExcelValue(sender, stoc.PRET_I))
    End Sub

    ''' <summary>
    ''' LineThrough is the running row number for the band. The dot is appended here, so the third
    ''' row prints "3.".
    ''' </summary>
    Public Sub Text8__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, LineThrough, True) + "."
    End Sub

    Public Sub Text1__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Apart from the quantity, the item name is the only bold data cell. DENUMIRE is the last
        ' sort key, so rows within one account appear in ascending name order.
        e.Value = ToString(sender, stoc.DENUMIRE, True)
    End Sub

    Public Sub Text9__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' ID_PROD is a String column, printed without formatting in the narrow 0.4-inch code
        ' column.
        e.Value = ToString(sender, stoc.ID_PROD, True)
    End Sub

    ''' <summary>
    ''' Runs before each quantity cell prints. A negative CANT turns it bold red on a transparent
    ''' background. Zero and positive quantities keep the black text set in InitializeComponent.
    ''' </summary>
    Private Sub Text31_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The test is strictly less than zero. The font applied is Arial 8 bold, which is already
        ' Text31's own font, and the Transparent background matches its default. For CANT -3, only
        ' the text colour visibly changes, to red.
        If (stoc.CANT < 0) Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(System.Drawing.Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold), StiConditionPermissions.All)
            CType(sender, StiComponent).Enabled = True
        End If
    End Sub

    Public Sub Text31__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Formats the quantity with three decimals, so CANT 4 prints as 4.000. A CANT of -3 is the
        ' kind of value Text31_Conditions colours red.
        e.Value = Text31.TextFormat.Format(CheckExcelValue(sender, stoc.CANT))
    End Sub

    ''' <summary>
    ''' The value is recomputed as PRET_I × CANT rather than read from the VALOARE column, so it
    ''' always matches what the totals add. Example: 2.500 × 4.000 prints as 10.00. This column is
    ''' formatted to 2 decimals, while price and quantity use 3.
    ''' </summary>
    Public Sub Text13__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text13.TextFormat.Format(CheckExcelValue(sender, stoc.PRET_I * stoc.CANT))
    End Sub

    ''' <summary>
    ''' DATAI is a string column and is printed exactly as supplied, with no date formatting
    ''' applied.
    ''' </summary>
    Public Sub Text16__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stoc.DATAI, True)
    End Sub

    Public Sub Text17__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL :"
    End Sub

    ''' <summary>
    ''' The footer cannot know its sum when it is laid out, because the group's rows come after it.
    ''' The "#%#" text is stored on the printed page as a placeholder. It is replaced by
    ''' Text18_GetValue_End once GroupHeader1__EndRender installs that getter.
    ''' </summary>
    Public Sub Text18__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' This string is returned at layout time, and its braces are plain text that is not
        ' evaluated. The printed number comes from Text18_Sum through Text18_GetValue_End.
        e.Value = "#%#{Sum(Data1,stoc.PRET_I * stoc.CANT)}" & Chr(13) & Chr(10)
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Converts the aggregate's result to Decimal before printing. The trailing line break mirrors
    ''' the placeholder text, so the box keeps the same height.
    ''' </summary>
    Public Function Text18_GetValue_End(ByVal sender As StiComponent) As String
        ' Text18 has no TextFormat, unlike Text13, so the subtotal goes through ToString and is
        ' not rounded to two decimals here. With rows of 10.00 and -7.50, the sum read is 2.50.
        Return ToString(sender, CDec(ChangeType(Text18_Sum.GetValue(), GetType(Decimal), True)), True) + Chr(13) + Chr(10)
    End Function

    Public Sub Text20__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL GENERAL:"
    End Sub

    ''' <summary>
    ''' Uses the same placeholder scheme as Text18, but resolved at the end of the data band, so the
    ''' value covers all rows that passed the filter.
    ''' </summary>
    Public Sub Text21__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,stoc.PRET_I * stoc.CANT)}" & Chr(13) & Chr(10)
        e.StoreToPrinted = True
    End Sub
    Public Function Text21_GetValue_End(ByVal sender As StiComponent) As String
        ' Reads Text21_Sum after Data1 has finished. With two accounts totalling 10.00 and 2.50,
        ' it returns 12.50 followed by CR LF.
        Return ToString(sender, CDec(ChangeType(Text21_Sum.GetValue(), GetType(Decimal), True)), True) + Chr(13) + Chr(10)
    End Function

    ''' <summary>
    ''' Starts a fresh account subtotal each time a new CONT_PROD group begins. If this reset moved
    ''' to the warehouse group, the TOTAL line would carry amounts over from earlier accounts in the
    ''' same warehouse.
    ''' </summary>
    Public Sub GroupHeader1__BeginRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Init must run before the group's first row reaches Data1__Rendering. The component's
        ' text is also blanked before the new group's rows render.
        Text18_Sum.Init()
        CType(Text18, StiSimpleText).TextValue = ""
    End Sub
    ''' <summary>
    ''' Swaps in the getter that writes the finished subtotal into the stored placeholder. It must
    ''' run after the group's rows have rendered.
    ''' </summary>
    Public Sub GroupHeader1__EndRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' SetText stores a delegate rather than a string. Text18_GetValue_End is then called later
        ' for the placeholder that Text18__GetValue stored.
        CType(Text18, StiSimpleText).SetText(New StiGetValue(AddressOf Text18_GetValue_End))
    End Sub

    ''' <summary>
    ''' The grand total is reset only when the data band starts, so it runs across every warehouse
    ''' and account group.
    ''' </summary>
    Public Sub Data1__BeginRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Text21_Sum.Init()
        CType(Text21, StiSimpleText).TextValue = ""
    End Sub
    Public Sub Data1__EndRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Does the same swap as GroupHeader1__EndRender, but for Text21. It runs once, after the
        ' last filtered row has been added to Text21_Sum.
        CType(Text21, StiSimpleText).SetText(New StiGetValue(AddressOf Text21_GetValue_End))
    End Sub
    ''' <summary>
    ''' Runs once per printed row and adds the row's value to both running sums. Example: PRET_I
    ''' 2.50 and CANT 4 adds 10.00 to the account subtotal and to the grand total. A row with CANT
    ''' -3 at the same price subtracts 7.50 from both. The two sums must get the same product, or
    ''' the subtotals will not add up to the grand total.
    ''' </summary>
    Public Sub Data1__Rendering(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Text18_Sum.CalcItem(stoc.PRET_I * stoc.CANT)
        Text21_Sum.CalcItem(stoc.PRET_I * stoc.CANT)
    End Sub

    ''' <summary>
    ''' Runs after the whole report has rendered, when the total page count is final.
    ''' </summary>
    Public Sub Materiale_nefolositeWordsToEnd__EndRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CType(Text44, StiSimpleText).SetText(New StiGetValue(AddressOf Text44_GetValue_End))
    End Sub

    Private Sub InitializeComponent()
        Me.stoc = New stocDataSource()
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "", "", "", GetType(System.String), "", True, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_cf", "var_cf", "", GetType(System.String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_densoc", "var_densoc", "", GetType(System.String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "wversDemo", "wversDemo", "", GetType(System.Int32), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_lunaRO", "var_lunaRO", "", GetType(System.String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_an", "var_an", "", GetType(System.String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_per", "var_per", "", GetType(System.String), "", False, False, False))
        Me.NeedsCompiling = False
        Me.Text21_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()
        Me.Text18_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()
        Me.var_cf = ""
        Me.var_densoc = ""
        Me.wversDemo = 0
        Me.var_lunaRO = ""
        Me.var_an = ""
        Me.var_per = ""
        Me.EngineVersion = Stimulsoft.Report.Engine.StiEngineVersion.EngineV2
        Me.PreviewSettings = 30281823
        Me.ReferencedAssemblies = New String() {"System.Dll", "System.Drawing.Dll", "System.Windows.Forms.Dll", "System.Data.Dll", "System.Xml.Dll", "Stimulsoft.Controls.Dll", "Stimulsoft.Base.Dll", "Stimulsoft.Report.Dll"}
        Me.ReportAlias = "Materiale nefolosite"
        Me.ReportChanged = New Date(2014, 3, 5, 19, 20, 10, 953)
        Me.ReportCreated = New Date(2008, 12, 19, 13, 2, 38, 0)
        Me.ReportFile = "C:\Users\User\Desktop\lmatnf.mrt"
        Me.ReportGuid = "52a118b84aa441c9b136ba55bf4a4390"
        Me.ReportName = "Materiale nefolosite"
        Me.ReportUnit = Stimulsoft.Report.StiReportUnitType.Inches
        Me.ReportVersion = "2011.1.904"
        Me.ScriptLanguage = Stimulsoft.Report.StiReportLanguageType.VB
        Me.Page1 = New Stimulsoft.Report.Components.StiPage()
        Me.Page1.Guid = "fe8ef520d51d44598185d65f0518b118"
        Me.Page1.Name = "Page1"
        Me.Page1.PageHeight = 11.69R
        Me.Page1.PageWidth = 8.27R
        Me.Page1.PaperSize = System.Drawing.Printing.PaperKind.A4
        Me.Page1.TitleBeforeHeader = True
        Me.Page1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 2.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Page1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.ReportTitle1 = New Stimulsoft.Report.Components.StiReportTitleBand()
        Me.ReportTitle1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 0.2R, 7.79R, 0.8R)
        Me.ReportTitle1.Name = "ReportTitle1"
        Me.ReportTitle1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.ReportTitle1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text7 = New Stimulsoft.Report.Components.StiText()
        Me.Text7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.0R, 0.5R, 6.06R, 0.2R)
        Me.Text7.Name = "Text7"
        AddHandler Me.Text7.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text7__GetValue)
        Me.Text7.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text7.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text7.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Text7.Guid = Nothing
        Me.Text7.Interaction = Nothing
        Me.Text7.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text7.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text7.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text46 = New Stimulsoft.Report.Components.StiText()
        Me.Text46.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.18R, 0.0R, 3.45R, 0.2R)
        Me.Text46.Name = "Text46"
        AddHandler Me.Text46.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text46__GetValue)
        Me.Text46.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text46.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text46.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text46.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Text46.Guid = Nothing
        Me.Text46.Interaction = Nothing
        Me.Text46.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text46.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text46.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text47 = New Stimulsoft.Report.Components.StiText()
        Me.Text47.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.18R, 0.2R, 3.45R, 0.2R)
        Me.Text47.Name = "Text47"
        AddHandler Me.Text47.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text47__GetValue)
        Me.Text47.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text47.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text47.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text47.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Text47.Guid = Nothing
        Me.Text47.Interaction = Nothing
        Me.Text47.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text47.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text47.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.ReportTitle1.Guid = Nothing
        Me.ReportTitle1.Interaction = Nothing
        Me.PageFooter1 = New Stimulsoft.Report.Components.StiPageFooterBand()
        Me.PageFooter1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 11.14R, 7.79R, 0.15R)
        Me.PageFooter1.Name = "PageFooter1"
        Me.PageFooter1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.PageFooter1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text44 = New Stimulsoft.Report.Components.StiText()
        Me.Text44.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.75R, -0.02R, 2.05R, 0.2R)
        Me.Text44.Name = "Text44"
        AddHandler Me.Text44.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text44__GetValue)
        Me.Text44.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text44.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text44.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text44.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Text44.Guid = Nothing
        Me.Text44.Interaction = Nothing
        Me.Text44.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text44.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text44.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text45 = New Stimulsoft.Report.Components.StiText()
        Me.Text45.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.23R, -0.02R, 2.15R, 0.15R)
        Me.Text45.Name = "Text45"
        AddHandler Me.Text45.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text45__GetValue)
        Me.Text45.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text45.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text45.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text45.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Text45.Guid = Nothing
        Me.Text45.Interaction = Nothing
        Me.Text45.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text45.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text45.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.PageFooter1.Guid = Nothing
        Me.PageFooter1.Interaction = Nothing
        Me.PageHeader1 = New Stimulsoft.Report.Components.StiPageHeaderBand()
        Me.PageHeader1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 1.4R, 7.79R, 0.35R)
        Me.PageHeader1.Name = "PageHeader1"
        Me.PageHeader1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.PageHeader1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text3 = New Stimulsoft.Report.Components.StiText()
        Me.Text3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.67R, 0.0R, 0.2R, 0.3R)
        Me.Text3.Name = "Text3"
        AddHandler Me.Text3.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text3__GetValue)
        Me.Text3.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text3.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text3.Guid = Nothing
        Me.Text3.Interaction = Nothing
        Me.Text3.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text3.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text3.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text4 = New Stimulsoft.Report.Components.StiText()
        Me.Text4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.8R, 0.05R, 1.7R, 0.2R)
        Me.Text4.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text4.Name = "Text4"
        AddHandler Me.Text4.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text4__GetValue)
        Me.Text4.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text4.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text4.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text4.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text4.Guid = Nothing
        Me.Text4.Interaction = Nothing
        Me.Text4.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text4.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text4.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text5 = New Stimulsoft.Report.Components.StiText()
        Me.Text5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.94R, 0.0R, 0.4R, 0.3R)
        Me.Text5.Name = "Text5"
        AddHandler Me.Text5.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text5__GetValue)
        Me.Text5.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text5.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text5.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text5.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text5.Guid = Nothing
        Me.Text5.Interaction = Nothing
        Me.Text5.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text5.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text5.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text28 = New Stimulsoft.Report.Components.StiText()
        Me.Text28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.81R, 0.05R, 0.7R, 0.16R)
        Me.Text28.Guid = "5d5ae4a140134ab192db43c16c79eb35"
        Me.Text28.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text28.Name = "Text28"
        AddHandler Me.Text28.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text28__GetValue)
        Me.Text28.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text28.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text28.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text28.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text28.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text28.Interaction = Nothing
        Me.Text28.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text28.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text28.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text23 = New Stimulsoft.Report.Components.StiText()
        Me.Text23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.69R, 0.05R, 0.7R, 0.2R)
        Me.Text23.Guid = "9e701d6799884f83ab2d493bd9c9ee2e"
        Me.Text23.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text23.Name = "Text23"
        AddHandler Me.Text23.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text23__GetValue)
        Me.Text23.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text23.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text23.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text23.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text23.Interaction = Nothing
        Me.Text23.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text23.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text23.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text19 = New Stimulsoft.Report.Components.StiText()
        Me.Text19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.09R, 0.05R, 0.7R, 0.2R)
        Me.Text19.Guid = "1018f9a413934a56b8a62a5a77add810"
        Me.Text19.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text19.Name = "Text19"
        AddHandler Me.Text19.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text19__GetValue)
        Me.Text19.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text19.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text19.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text19.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text19.Interaction = Nothing
        Me.Text19.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text19.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text19.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text12 = New Stimulsoft.Report.Components.StiText()
        Me.Text12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.58R, 0.05R, 0.7R, 0.2R)
        Me.Text12.Guid = "9c208b45b61f480aa368d85b23bbe2ff"
        Me.Text12.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text12.Name = "Text12"
        AddHandler Me.Text12.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text12__GetValue)
        Me.Text12.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text12.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text12.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text12.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text12.Interaction = Nothing
        Me.Text12.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text12.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text12.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.EndPointPrimitive1 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.41R, 0.31R, 0.0R, 0.0R)
        Me.EndPointPrimitive1.Name = "EndPointPrimitive1"
        Me.EndPointPrimitive1.ReferenceToGuid = "6550361ca6ea421a9fcd85417bd59bfa"
        Me.EndPointPrimitive1.Guid = Nothing
        Me.EndPointPrimitive1.Interaction = Nothing
        Me.StartPointPrimitive2 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.4R, 0.0R, 0.0R, 0.0R)
        Me.StartPointPrimitive2.Name = "StartPointPrimitive2"
        Me.StartPointPrimitive2.ReferenceToGuid = "07a74cb43ab84eb8b10f28df275cb1cf"
        Me.StartPointPrimitive2.Guid = Nothing
        Me.StartPointPrimitive2.Interaction = Nothing
        Me.EndPointPrimitive2 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.41R, 0.3R, 0.0R, 0.0R)
        Me.EndPointPrimitive2.Name = "EndPointPrimitive2"
        Me.EndPointPrimitive2.ReferenceToGuid = "07a74cb43ab84eb8b10f28df275cb1cf"
        Me.EndPointPrimitive2.Guid = Nothing
        Me.EndPointPrimitive2.Interaction = Nothing
        Me.StartPointPrimitive3 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.9R, 0.0R, 0.0R, 0.0R)
        Me.StartPointPrimitive3.Name = "StartPointPrimitive3"
        Me.StartPointPrimitive3.ReferenceToGuid = "c0d69983bfcc4ec9b6b09f4857bbbc00"
        Me.StartPointPrimitive3.Guid = Nothing
        Me.StartPointPrimitive3.Interaction = Nothing
        Me.EndPointPrimitive3 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.91R, 0.3R, 0.0R, 0.0R)
        Me.EndPointPrimitive3.Name = "EndPointPrimitive3"
        Me.EndPointPrimitive3.ReferenceToGuid = "c0d69983bfcc4ec9b6b09f4857bbbc00"
        Me.EndPointPrimitive3.Guid = Nothing
        Me.EndPointPrimitive3.Interaction = Nothing
        Me.StartPointPrimitive5 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.8R, 0.0R, 0.0R, 0.0R)
        Me.StartPointPrimitive5.Name = "StartPointPrimitive5"
        Me.StartPointPrimitive5.ReferenceToGuid = "248b18534e174e8e9d0a3fed1a3b5c30"
        Me.StartPointPrimitive5.Guid = Nothing
        Me.StartPointPrimitive5.Interaction = Nothing
        Me.EndPointPrimitive5 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.81R, 0.3R, 0.0R, 0.0R)
        Me.EndPointPrimitive5.Name = "EndPointPrimitive5"
        Me.EndPointPrimitive5.ReferenceToGuid = "248b18534e174e8e9d0a3fed1a3b5c30"
        Me.EndPointPrimitive5.Guid = Nothing
        Me.EndPointPrimitive5.Interaction = Nothing
        Me.StartPointPrimitive6 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.5R, 0.0R, 0.0R, 0.0R)
        Me.StartPointPrimitive6.Name = "StartPointPrimitive6"
        Me.StartPointPrimitive6.ReferenceToGuid = "5f6284078b3445adacfc455d4862e115"
        Me.StartPointPrimitive6.Guid = Nothing
        Me.StartPointPrimitive6.Interaction = Nothing
        Me.EndPointPrimitive6 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.51R, 0.3R, 0.0R, 0.0R)
        Me.EndPointPrimitive6.Name = "EndPointPrimitive6"
        Me.EndPointPrimitive6.ReferenceToGuid = "5f6284078b3445adacfc455d4862e115"
        Me.EndPointPrimitive6.Guid = Nothing
        Me.EndPointPrimitive6.Interaction = Nothing
        Me.StartPointPrimitive9 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.5R, 0.01R, 0.0R, 0.0R)
        Me.StartPointPrimitive9.Name = "StartPointPrimitive9"
        Me.StartPointPrimitive9.ReferenceToGuid = "f4fc1ed63a234bb7b894280e9ba7bb68"
        Me.StartPointPrimitive9.Guid = Nothing
        Me.StartPointPrimitive9.Interaction = Nothing
        Me.EndPointPrimitive9 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.5R, 0.31R, 0.0R, 0.0R)
        Me.EndPointPrimitive9.Name = "EndPointPrimitive9"
        Me.EndPointPrimitive9.ReferenceToGuid = "f4fc1ed63a234bb7b894280e9ba7bb68"
        Me.EndPointPrimitive9.Guid = Nothing
        Me.EndPointPrimitive9.Interaction = Nothing
        Me.StartPointPrimitive11 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.05R, 0.0R, 0.0R, 0.0R)
        Me.StartPointPrimitive11.Name = "StartPointPrimitive11"
        Me.StartPointPrimitive11.ReferenceToGuid = "efb66216d9894f71955e110cc745858f"
        Me.StartPointPrimitive11.Guid = Nothing
        Me.StartPointPrimitive11.Interaction = Nothing
        Me.EndPointPrimitive11 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.06R, 0.3R, 0.0R, 0.0R)
        Me.EndPointPrimitive11.Name = "EndPointPrimitive11"
        Me.EndPointPrimitive11.ReferenceToGuid = "efb66216d9894f71955e110cc745858f"
        Me.EndPointPrimitive11.Guid = Nothing
        Me.EndPointPrimitive11.Interaction = Nothing
        Me.StartPointPrimitive1 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.65R, 0.0R, 0.0R, 0.0R)
        Me.StartPointPrimitive1.Name = "StartPointPrimitive1"
        Me.StartPointPrimitive1.ReferenceToGuid = "6550361ca6ea421a9fcd85417bd59bfa"
        Me.StartPointPrimitive1.Guid = Nothing
        Me.StartPointPrimitive1.Interaction = Nothing
        Me.StartPointPrimitive13 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.4R, 0.3R, 0.0R, 0.0R)
        Me.StartPointPrimitive13.Name = "StartPointPrimitive13"
        Me.StartPointPrimitive13.ReferenceToGuid = "2ff9b4c06d5142deb182de8deeb68279"
        Me.StartPointPrimitive13.Guid = Nothing
        Me.StartPointPrimitive13.Interaction = Nothing
        Me.EndPointPrimitive13 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.41R, 0.3R, 0.0R, 0.0R)
        Me.EndPointPrimitive13.Name = "EndPointPrimitive13"
        Me.EndPointPrimitive13.ReferenceToGuid = "2ff9b4c06d5142deb182de8deeb68279"
        Me.EndPointPrimitive13.Guid = Nothing
        Me.EndPointPrimitive13.Interaction = Nothing
        Me.PageHeader1.Guid = Nothing
        Me.PageHeader1.Interaction = Nothing
        Me.Text6 = New Stimulsoft.Report.Components.StiText()
        Me.Text6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.8R, -0.9R, 1.0R, 0.2R)
        Me.Text6.Name = "Text6"
        AddHandler Me.Text6.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text6__GetValue)
        Me.Text6.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text6.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text6.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text6.Guid = Nothing
        Me.Text6.Interaction = Nothing
        Me.Text6.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text6.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text6.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.GroupHeader2 = New Stimulsoft.Report.Components.StiGroupHeaderBand()
        Me.GroupHeader2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 2.15R, 7.79R, 0.3R)
        AddHandler Me.GroupHeader2.GetValue, New Stimulsoft.Report.Events.StiValueEventHandler(AddressOf Me.GroupHeader2__GetValue)
        Me.GroupHeader2.Name = "GroupHeader2"
        Me.GroupHeader2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupHeader2.Brush = New Stimulsoft.Base.Drawing.StiEmptyBrush()
        Me.Text14 = New Stimulsoft.Report.Components.StiText()
        Me.Text14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6R, 0.0R, 0.8R, 0.2R)
        Me.Text14.Name = "Text14"
        AddHandler Me.Text14.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text14__GetValue)
        Me.Text14.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text14.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text14.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.WhiteSmoke)
        Me.Text14.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Text14.Guid = Nothing
        Me.Text14.Interaction = Nothing
        Me.Text14.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text14.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text14.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text58 = New Stimulsoft.Report.Components.StiText()
        Me.Text58.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.41R, 0.0R, 0.68R, 0.2R)
        Me.Text58.Guid = "8d165d8d79ab4a30aab2f24c0e3e7c84"
        Me.Text58.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text58.Name = "Text58"
        AddHandler Me.Text58.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text58__GetValue)
        Me.Text58.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text58.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text58.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.WhiteSmoke)
        Me.Text58.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Text58.Interaction = Nothing
        Me.Text58.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text58.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text58.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text15 = New Stimulsoft.Report.Components.StiText()
        Me.Text15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.1R, -0.01R, 5.31R, 0.2R)
        Me.Text15.Name = "Text15"
        AddHandler Me.Text15.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text15__GetValue)
        Me.Text15.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text15.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text15.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.WhiteSmoke)
        Me.Text15.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Text15.Guid = Nothing
        Me.Text15.Interaction = Nothing
        Me.Text15.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text15.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text15.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.GroupHeader2.Guid = Nothing
        Me.GroupHeader2.Interaction = Nothing
        Me.GroupHeader1 = New Stimulsoft.Report.Components.StiGroupHeaderBand()
        Me.GroupHeader1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 2.85R, 7.79R, 0.3R)
        AddHandler Me.GroupHeader1.GetValue, New Stimulsoft.Report.Events.StiValueEventHandler(AddressOf Me.GroupHeader1__GetValue)
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupHeader1.Brush = New Stimulsoft.Base.Drawing.StiEmptyBrush()
        Me.Text10 = New Stimulsoft.Report.Components.StiText()
        Me.Text10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6R, 0.1R, 1.2R, 0.2R)
        Me.Text10.Name = "Text10"
        AddHandler Me.Text10.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text10__GetValue)
        Me.Text10.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text10.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.Bottom, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text10.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.WhiteSmoke)
        Me.Text10.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Text10.Guid = Nothing
        Me.Text10.Interaction = Nothing
        Me.Text10.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text10.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text10.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text11 = New Stimulsoft.Report.Components.StiText()
        Me.Text11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.79R, 0.1R, 5.6R, 0.2R)
        Me.Text11.Name = "Text11"
        AddHandler Me.Text11.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text11__GetValue)
        Me.Text11.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text11.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.Bottom, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text11.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.WhiteSmoke)
        Me.Text11.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Text11.Guid = Nothing
        Me.Text11.Interaction = Nothing
        Me.Text11.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text11.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text11.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.GroupHeader1.Guid = Nothing
        Me.GroupHeader1.Interaction = Nothing
        Me.Data1 = New Stimulsoft.Report.Components.StiDataBand()
        Me.Data1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 3.55R, 7.79R, 0.2R)
        Me.Data1.DataSourceName = "stoc"
        Me.Data1.Name = "Data1"
        AddHandler Me.Data1.GetFilter, New Stimulsoft.Report.Events.StiFilterEventHandler(AddressOf Me.Data1__GetFilter)
        Me.Data1.Sort = New String() {"ASC", "ID_GEST", "ASC", "CONT_PROD", "ASC", "DENUMIRE"}
        Me.Data1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Data1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Data1.BusinessObjectGuid = Nothing
        Me.Text2 = New Stimulsoft.Report.Components.StiText()
        Me.Text2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.1R, 0.0R, 0.6R, 0.2R)
        Me.Text2.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text2.Name = "Text2"
        AddHandler Me.Text2.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text2__GetValue)
        Me.Text2.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text2.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text2.Guid = Nothing
        Me.Text2.Interaction = Nothing
        Me.Text2.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text2.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text2.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 3, "", 3, True, False, " ")
        Me.Text2.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text8 = New Stimulsoft.Report.Components.StiText()
        Me.Text8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.65R, 0.0R, 0.3R, 0.2R)
        Me.Text8.Name = "Text8"
        AddHandler Me.Text8.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text8__GetValue)
        Me.Text8.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text8.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text8.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text8.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text8.Guid = Nothing
        Me.Text8.Interaction = Nothing
        Me.Text8.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text8.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text8.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text1 = New Stimulsoft.Report.Components.StiText()
        Me.Text1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.4R, 0.0R, 2.6R, 0.2R)
        Me.Text1.Name = "Text1"
        AddHandler Me.Text1.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text1__GetValue)
        Me.Text1.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text1.Guid = Nothing
        Me.Text1.Interaction = Nothing
        Me.Text1.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text1.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text1.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text9 = New Stimulsoft.Report.Components.StiText()
        Me.Text9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.0R, 0.0R, 0.4R, 0.2R)
        Me.Text9.Name = "Text9"
        AddHandler Me.Text9.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text9__GetValue)
        Me.Text9.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text9.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text9.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text9.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text9.Guid = Nothing
        Me.Text9.Interaction = Nothing
        Me.Text9.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text9.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text9.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text31 = New Stimulsoft.Report.Components.StiText()
        Me.Text31.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.86R, 0.0R, 0.6R, 0.2R)
        AddHandler Me.Text31.BeforePrint, New System.EventHandler(AddressOf Me.Text31_Conditions)
        Me.Text31.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text31.Name = "Text31"
        AddHandler Me.Text31.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text31__GetValue)
        Me.Text31.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text31.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text31.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text31.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text31.Guid = Nothing
        Me.Text31.Interaction = Nothing
        Me.Text31.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text31.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text31.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 3, "", 3, True, False, " ")
        Me.Text31.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text13 = New Stimulsoft.Report.Components.StiText()
        Me.Text13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.57R, 0.0R, 0.87R, 0.2R)
        Me.Text13.Guid = "76fca69d78bd4eacb8075d09d2d2c19f"
        Me.Text13.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text13.Name = "Text13"
        AddHandler Me.Text13.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text13__GetValue)
        Me.Text13.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text13.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text13.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text13.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text13.Interaction = Nothing
        Me.Text13.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text13.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text13.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, "", 3, True, False, " ")
        Me.Text13.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text16 = New Stimulsoft.Report.Components.StiText()
        Me.Text16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.53R, 0.0R, 0.85R, 0.2R)
        Me.Text16.Guid = "6de1282e115946da8a6d75939cdc16c8"
        Me.Text16.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text16.Name = "Text16"
        AddHandler Me.Text16.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text16__GetValue)
        Me.Text16.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text16.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text16.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text16.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text16.Interaction = Nothing
        Me.Text16.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text16.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text16.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.HorizontalLinePrimitive7 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLinePrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.63R, 0.18R, 6.77R, 0.01R)
        Me.HorizontalLinePrimitive7.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive7.Name = "HorizontalLinePrimitive7"
        Me.HorizontalLinePrimitive7.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive7.Guid = Nothing
        Me.HorizontalLinePrimitive7.Interaction = Nothing
        Me.HorizontalLinePrimitive7.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.StartPointPrimitive20 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.5R, 0.0R, 0.0R, 0.0R)
        Me.StartPointPrimitive20.Name = "StartPointPrimitive20"
        Me.StartPointPrimitive20.ReferenceToGuid = "ae0c6f07615d4cb3b09c6da845dcd4d5"
        Me.StartPointPrimitive20.Guid = Nothing
        Me.StartPointPrimitive20.Interaction = Nothing
        Me.StartPointPrimitive4 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.8R, 0.0R, 0.0R, 0.0R)
        Me.StartPointPrimitive4.Name = "StartPointPrimitive4"
        Me.StartPointPrimitive4.ReferenceToGuid = "359d2fdf1ac240c8adca5437d33c242a"
        Me.StartPointPrimitive4.Guid = Nothing
        Me.StartPointPrimitive4.Interaction = Nothing
        Me.EndPointPrimitive4 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.8R, 0.19R, 0.0R, 0.0R)
        Me.EndPointPrimitive4.Name = "EndPointPrimitive4"
        Me.EndPointPrimitive4.ReferenceToGuid = "359d2fdf1ac240c8adca5437d33c242a"
        Me.EndPointPrimitive4.Guid = Nothing
        Me.EndPointPrimitive4.Interaction = Nothing
        Me.EndPointPrimitive20 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.5R, 0.18R, 0.0R, 0.0R)
        Me.EndPointPrimitive20.Name = "EndPointPrimitive20"
        Me.EndPointPrimitive20.ReferenceToGuid = "ae0c6f07615d4cb3b09c6da845dcd4d5"
        Me.EndPointPrimitive20.Guid = Nothing
        Me.EndPointPrimitive20.Interaction = Nothing
        Me.StartPointPrimitive7 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.05R, 0.0R, 0.0R, 0.0R)
        Me.StartPointPrimitive7.Name = "StartPointPrimitive7"
        Me.StartPointPrimitive7.ReferenceToGuid = "d7b75466d4d241e9a77025cb5f6ec9fb"
        Me.StartPointPrimitive7.Guid = Nothing
        Me.StartPointPrimitive7.Interaction = Nothing
        Me.EndPointPrimitive7 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.05R, 0.19R, 0.0R, 0.0R)
        Me.EndPointPrimitive7.Name = "EndPointPrimitive7"
        Me.EndPointPrimitive7.ReferenceToGuid = "d7b75466d4d241e9a77025cb5f6ec9fb"
        Me.EndPointPrimitive7.Guid = Nothing
        Me.EndPointPrimitive7.Interaction = Nothing
        Me.StartPointPrimitive8 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.51R, 0.0R, 0.0R, 0.0R)
        Me.StartPointPrimitive8.Name = "StartPointPrimitive8"
        Me.StartPointPrimitive8.ReferenceToGuid = "dcc9073da64d48128e882f71140e840b"
        Me.StartPointPrimitive8.Guid = Nothing
        Me.StartPointPrimitive8.Interaction = Nothing
        Me.EndPointPrimitive8 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.51R, 0.18R, 0.0R, 0.0R)
        Me.EndPointPrimitive8.Name = "EndPointPrimitive8"
        Me.EndPointPrimitive8.ReferenceToGuid = "dcc9073da64d48128e882f71140e840b"
        Me.EndPointPrimitive8.Guid = Nothing
        Me.EndPointPrimitive8.Interaction = Nothing
        Me.StartPointPrimitive10 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.4R, 0.0R, 0.0R, 0.0R)
        Me.StartPointPrimitive10.Name = "StartPointPrimitive10"
        Me.StartPointPrimitive10.ReferenceToGuid = "e92a81b2297242af8e29e61b6dc3bfcb"
        Me.StartPointPrimitive10.Guid = Nothing
        Me.StartPointPrimitive10.Interaction = Nothing
        Me.EndPointPrimitive10 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.4R, 0.19R, 0.0R, 0.0R)
        Me.EndPointPrimitive10.Name = "EndPointPrimitive10"
        Me.EndPointPrimitive10.ReferenceToGuid = "e92a81b2297242af8e29e61b6dc3bfcb"
        Me.EndPointPrimitive10.Guid = Nothing
        Me.EndPointPrimitive10.Interaction = Nothing
        Me.Data1.DataRelationName = Nothing
        Me.Data1.Guid = Nothing
        Me.Data1.Interaction = Nothing
        Me.Data1.MasterComponent = Nothing
        Me.GroupFooterBand1 = New Stimulsoft.Report.Components.StiGroupFooterBand()
        Me.GroupFooterBand1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 4.15R, 7.79R, 0.3R)
        Me.GroupFooterBand1.Name = "GroupFooterBand1"
        Me.GroupFooterBand1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupFooterBand1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text17 = New Stimulsoft.Report.Components.StiText()
        Me.Text17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6R, 0.0R, 0.52R, 0.18R)
        Me.Text17.Name = "Text17"
        AddHandler Me.Text17.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text17__GetValue)
        Me.Text17.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text17.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text17.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text17.Guid = Nothing
        Me.Text17.Interaction = Nothing
        Me.Text17.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text17.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text17.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text18 = New Stimulsoft.Report.Components.StiText()
        Me.Text18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.57R, 0.0R, 0.87R, 0.14R)
        Me.Text18.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text18.Name = "Text18"
        AddHandler Me.Text18.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text18__GetValue)
        Me.Text18.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text18.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text18.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text18.Guid = Nothing
        Me.Text18.Interaction = Nothing
        Me.Text18.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text18.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text18.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.GroupFooterBand1.Guid = Nothing
        Me.GroupFooterBand1.Interaction = Nothing
        Me.ReportSummaryBand1 = New Stimulsoft.Report.Components.StiReportSummaryBand()
        Me.ReportSummaryBand1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 4.85R, 7.79R, 0.66R)
        Me.ReportSummaryBand1.Name = "ReportSummaryBand1"
        Me.ReportSummaryBand1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.ReportSummaryBand1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text20 = New Stimulsoft.Report.Components.StiText()
        Me.Text20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6R, 0.0R, 1.36R, 0.18R)
        Me.Text20.Guid = "ae05a5b4bd0649c89a9be56c67861b7e"
        Me.Text20.Name = "Text20"
        AddHandler Me.Text20.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text20__GetValue)
        Me.Text20.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text20.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text20.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text20.Interaction = Nothing
        Me.Text20.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text20.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text20.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text21 = New Stimulsoft.Report.Components.StiText()
        Me.Text21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.57R, 0.0R, 0.87R, 0.14R)
        Me.Text21.Guid = "1170bea601bf42fe925b5feb73e565d7"
        Me.Text21.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text21.Name = "Text21"
        AddHandler Me.Text21.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text21__GetValue)
        Me.Text21.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text21.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text21.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text21.Interaction = Nothing
        Me.Text21.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text21.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text21.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.ReportSummaryBand1.Guid = Nothing
        Me.ReportSummaryBand1.Interaction = Nothing
        Me.Rectangle1 = New Stimulsoft.Report.Components.StiRectanglePrimitive()
        Me.Rectangle1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.65R, 1.4R, 6.76R, 0.31R)
        Me.Rectangle1.Color = System.Drawing.Color.Black
        Me.Rectangle1.Guid = "6550361ca6ea421a9fcd85417bd59bfa"
        Me.Rectangle1.Name = "Rectangle1"
        Me.Rectangle1.Interaction = Nothing
        Me.VerticalLine1 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.4R, 1.4R, 0.01R, 0.3R)
        Me.VerticalLine1.Color = System.Drawing.Color.Black
        Me.VerticalLine1.Guid = "07a74cb43ab84eb8b10f28df275cb1cf"
        Me.VerticalLine1.Name = "VerticalLine1"
        Me.VerticalLine1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine1.Interaction = Nothing
        Me.VerticalLine1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine2 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.9R, 1.4R, 0.01R, 0.3R)
        Me.VerticalLine2.Color = System.Drawing.Color.Black
        Me.VerticalLine2.Guid = "c0d69983bfcc4ec9b6b09f4857bbbc00"
        Me.VerticalLine2.Name = "VerticalLine2"
        Me.VerticalLine2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine2.Interaction = Nothing
        Me.VerticalLine2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine4 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.8R, 1.4R, 0.01R, 0.3R)
        Me.VerticalLine4.Color = System.Drawing.Color.Black
        Me.VerticalLine4.Guid = "248b18534e174e8e9d0a3fed1a3b5c30"
        Me.VerticalLine4.Name = "VerticalLine4"
        Me.VerticalLine4.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine4.Interaction = Nothing
        Me.VerticalLine4.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine5 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.5R, 1.4R, 0.01R, 0.3R)
        Me.VerticalLine5.Color = System.Drawing.Color.Black
        Me.VerticalLine5.Guid = "5f6284078b3445adacfc455d4862e115"
        Me.VerticalLine5.Name = "VerticalLine5"
        Me.VerticalLine5.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine5.Interaction = Nothing
        Me.VerticalLine5.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine9 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.5R, 1.41R, 0.01R, 0.3R)
        Me.VerticalLine9.Color = System.Drawing.Color.Black
        Me.VerticalLine9.Guid = "f4fc1ed63a234bb7b894280e9ba7bb68"
        Me.VerticalLine9.Name = "VerticalLine9"
        Me.VerticalLine9.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine9.Interaction = Nothing
        Me.VerticalLine9.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine10 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.05R, 1.4R, 0.01R, 0.3R)
        Me.VerticalLine10.Color = System.Drawing.Color.Black
        Me.VerticalLine10.Guid = "efb66216d9894f71955e110cc745858f"
        Me.VerticalLine10.Name = "VerticalLine10"
        Me.VerticalLine10.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine10.Interaction = Nothing
        Me.VerticalLine10.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine12 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.4R, 1.7R, 0.01R, 0.0R)
        Me.VerticalLine12.Color = System.Drawing.Color.Black
        Me.VerticalLine12.Guid = "2ff9b4c06d5142deb182de8deeb68279"
        Me.VerticalLine12.Name = "VerticalLine12"
        Me.VerticalLine12.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine12.Interaction = Nothing
        Me.VerticalLine12.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive11 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.5R, 3.55R, 0.01R, 0.18R)
        Me.VerticalLinePrimitive11.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive11.Guid = "ae0c6f07615d4cb3b09c6da845dcd4d5"
        Me.VerticalLinePrimitive11.Name = "VerticalLinePrimitive11"
        Me.VerticalLinePrimitive11.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.VerticalLinePrimitive11.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive11.Interaction = Nothing
        Me.VerticalLinePrimitive11.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive1 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.8R, 3.55R, 0.01R, 0.19R)
        Me.VerticalLinePrimitive1.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive1.Guid = "359d2fdf1ac240c8adca5437d33c242a"
        Me.VerticalLinePrimitive1.Name = "VerticalLinePrimitive1"
        Me.VerticalLinePrimitive1.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.VerticalLinePrimitive1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive1.Interaction = Nothing
        Me.VerticalLinePrimitive1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive2 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.05R, 3.55R, 0.01R, 0.19R)
        Me.VerticalLinePrimitive2.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive2.Guid = "d7b75466d4d241e9a77025cb5f6ec9fb"
        Me.VerticalLinePrimitive2.Name = "VerticalLinePrimitive2"
        Me.VerticalLinePrimitive2.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.VerticalLinePrimitive2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive2.Interaction = Nothing
        Me.VerticalLinePrimitive2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive3 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.51R, 3.55R, 0.01R, 0.18R)
        Me.VerticalLinePrimitive3.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive3.Guid = "dcc9073da64d48128e882f71140e840b"
        Me.VerticalLinePrimitive3.Name = "VerticalLinePrimitive3"
        Me.VerticalLinePrimitive3.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.VerticalLinePrimitive3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive3.Interaction = Nothing

      Me.InitializeComponent2()
    End Sub

    Public Sub InitializeComponent2()


        Me.VerticalLinePrimitive3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive4 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.4R, 3.55R, 0.01R, 0.19R)
        Me.VerticalLinePrimitive4.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive4.Guid = "e92a81b2297242af8e29e61b6dc3bfcb"
        Me.VerticalLinePrimitive4.Name = "VerticalLinePrimitive4"
        Me.VerticalLinePrimitive4.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.VerticalLinePrimitive4.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive4.Interaction = Nothing
        Me.VerticalLinePrimitive4.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.Page1.ExcelSheetValue = Nothing
        Me.Page1.Interaction = Nothing
        Me.Page1.Margins = New Stimulsoft.Report.Components.StiMargins(0.39R, 0.09R, 0.01R, 0.39R)
        Me.Page1_Watermark = New Stimulsoft.Report.Components.StiWatermark()
        Me.Page1_Watermark.ShowBehind = True
        Me.Page1_Watermark.Font = New System.Drawing.Font("Arial", 50.0!)
        Me.Page1_Watermark.Image = Nothing
        Me.Page1_Watermark.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer)))
        Me.Materiale_nefolosite_PrinterSettings = New Stimulsoft.Report.Print.StiPrinterSettings()
        Me.PrinterSettings = Me.Materiale_nefolosite_PrinterSettings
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
        Me.Text28.Page = Me.Page1
        Me.Text28.Parent = Me.PageHeader1
        Me.Text23.Page = Me.Page1
        Me.Text23.Parent = Me.PageHeader1
        Me.Text19.Page = Me.Page1
        Me.Text19.Parent = Me.PageHeader1
        Me.Text12.Page = Me.Page1
        Me.Text12.Parent = Me.PageHeader1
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
        Me.StartPointPrimitive5.Page = Me.Page1
        Me.StartPointPrimitive5.Parent = Me.PageHeader1
        Me.EndPointPrimitive5.Page = Me.Page1
        Me.EndPointPrimitive5.Parent = Me.PageHeader1
        Me.StartPointPrimitive6.Page = Me.Page1
        Me.StartPointPrimitive6.Parent = Me.PageHeader1
        Me.EndPointPrimitive6.Page = Me.Page1
        Me.EndPointPrimitive6.Parent = Me.PageHeader1
        Me.StartPointPrimitive9.Page = Me.Page1
        Me.StartPointPrimitive9.Parent = Me.PageHeader1
        Me.EndPointPrimitive9.Page = Me.Page1
        Me.EndPointPrimitive9.Parent = Me.PageHeader1
        Me.StartPointPrimitive11.Page = Me.Page1
        Me.StartPointPrimitive11.Parent = Me.PageHeader1
        Me.EndPointPrimitive11.Page = Me.Page1
        Me.EndPointPrimitive11.Parent = Me.PageHeader1
        Me.StartPointPrimitive1.Page = Me.Page1
        Me.StartPointPrimitive1.Parent = Me.PageHeader1
        Me.StartPointPrimitive13.Page = Me.Page1
        Me.StartPointPrimitive13.Parent = Me.PageHeader1
        Me.EndPointPrimitive13.Page = Me.Page1
        Me.EndPointPrimitive13.Parent = Me.PageHeader1
        Me.Text6.Page = Me.Page1
        Me.Text6.Parent = Me.Page1
        Me.GroupHeader2.Page = Me.Page1
        Me.GroupHeader2.Parent = Me.Page1
        Me.Text14.Page = Me.Page1
        Me.Text14.Parent = Me.GroupHeader2
        Me.Text58.Page = Me.Page1
        Me.Text58.Parent = Me.GroupHeader2
        Me.Text15.Page = Me.Page1
        Me.Text15.Parent = Me.GroupHeader2
        Me.GroupHeader1.Page = Me.Page1
        Me.GroupHeader1.Parent = Me.Page1
        Me.Text10.Page = Me.Page1
        Me.Text10.Parent = Me.GroupHeader1
        Me.Text11.Page = Me.Page1
        Me.Text11.Parent = Me.GroupHeader1
        Me.Data1.Page = Me.Page1
        Me.Data1.Parent = Me.Page1
        Me.Text2.Page = Me.Page1
        Me.Text2.Parent = Me.Data1
        Me.Text8.Page = Me.Page1
        Me.Text8.Parent = Me.Data1
        Me.Text1.Page = Me.Page1
        Me.Text1.Parent = Me.Data1
        Me.Text9.Page = Me.Page1
        Me.Text9.Parent = Me.Data1
        Me.Text31.Page = Me.Page1
        Me.Text31.Parent = Me.Data1
        Me.Text13.Page = Me.Page1
        Me.Text13.Parent = Me.Data1
        Me.Text16.Page = Me.Page1
        Me.Text16.Parent = Me.Data1
        Me.HorizontalLinePrimitive7.Page = Me.Page1
        Me.HorizontalLinePrimitive7.Parent = Me.Data1
        Me.StartPointPrimitive20.Page = Me.Page1
        Me.StartPointPrimitive20.Parent = Me.Data1
        Me.StartPointPrimitive4.Page = Me.Page1
        Me.StartPointPrimitive4.Parent = Me.Data1
        Me.EndPointPrimitive4.Page = Me.Page1
        Me.EndPointPrimitive4.Parent = Me.Data1
        Me.EndPointPrimitive20.Page = Me.Page1
        Me.EndPointPrimitive20.Parent = Me.Data1
        Me.StartPointPrimitive7.Page = Me.Page1
        Me.StartPointPrimitive7.Parent = Me.Data1
        Me.EndPointPrimitive7.Page = Me.Page1
        Me.EndPointPrimitive7.Parent = Me.Data1
        Me.StartPointPrimitive8.Page = Me.Page1
        Me.StartPointPrimitive8.Parent = Me.Data1
        Me.EndPointPrimitive8.Page = Me.Page1
        Me.EndPointPrimitive8.Parent = Me.Data1
        Me.StartPointPrimitive10.Page = Me.Page1
        Me.StartPointPrimitive10.Parent = Me.Data1
        Me.EndPointPrimitive10.Page = Me.Page1
        Me.EndPointPrimitive10.Parent = Me.Data1
        Me.GroupFooterBand1.Page = Me.Page1
        Me.GroupFooterBand1.Parent = Me.Page1
        Me.Text17.Page = Me.Page1
        Me.Text17.Parent = Me.GroupFooterBand1
        Me.Text18.Page = Me.Page1
        Me.Text18.Parent = Me.GroupFooterBand1
        Me.ReportSummaryBand1.Page = Me.Page1
        Me.ReportSummaryBand1.Parent = Me.Page1
        Me.Text20.Page = Me.Page1
        Me.Text20.Parent = Me.ReportSummaryBand1
        Me.Text21.Page = Me.Page1
        Me.Text21.Parent = Me.ReportSummaryBand1
        Me.Rectangle1.Page = Me.Page1
        Me.Rectangle1.Parent = Me.Page1
        Me.VerticalLine1.Page = Me.Page1
        Me.VerticalLine1.Parent = Me.Page1
        Me.VerticalLine2.Page = Me.Page1
        Me.VerticalLine2.Parent = Me.Page1
        Me.VerticalLine4.Page = Me.Page1
        Me.VerticalLine4.Parent = Me.Page1
        Me.VerticalLine5.Page = Me.Page1
        Me.VerticalLine5.Parent = Me.Page1
        Me.VerticalLine9.Page = Me.Page1
        Me.VerticalLine9.Parent = Me.Page1
        Me.VerticalLine10.Page = Me.Page1
        Me.VerticalLine10.Parent = Me.Page1
        Me.VerticalLine12.Page = Me.Page1
        Me.VerticalLine12.Parent = Me.Page1
        Me.VerticalLinePrimitive11.Page = Me.Page1
        Me.VerticalLinePrimitive11.Parent = Me.Page1
        Me.VerticalLinePrimitive1.Page = Me.Page1
        Me.VerticalLinePrimitive1.Parent = Me.Page1
        Me.VerticalLinePrimitive2.Page = Me.Page1
        Me.VerticalLinePrimitive2.Parent = Me.Page1
        Me.VerticalLinePrimitive3.Page = Me.Page1
        Me.VerticalLinePrimitive3.Parent = Me.Page1
        Me.VerticalLinePrimitive4.Page = Me.Page1
        Me.VerticalLinePrimitive4.Parent = Me.Page1
        AddHandler Me.GroupHeader1.BeginRender, New System.EventHandler(AddressOf Me.GroupHeader1__BeginRender)
        AddHandler Me.GroupHeader1.EndRender, New System.EventHandler(AddressOf Me.GroupHeader1__EndRender)
        AddHandler Me.Data1.BeginRender, New System.EventHandler(AddressOf Me.Data1__BeginRender)
        AddHandler Me.Data1.EndRender, New System.EventHandler(AddressOf Me.Data1__EndRender)
        AddHandler Me.Data1.Rendering, New System.EventHandler(AddressOf Me.Data1__Rendering)
        AddHandler Me.EndRender, New System.EventHandler(AddressOf Me.Materiale_nefolositeWordsToEnd__EndRender)
        Me.AggregateFunctions = New Object() {Me.Text18_Sum, Me.Text21_Sum}
        Me.ReportTitle1.Components.Clear()
        Me.ReportTitle1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text7, Me.Text46, Me.Text47})
        Me.PageFooter1.Components.Clear()
        Me.PageFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text44, Me.Text45})
        Me.PageHeader1.Components.Clear()
        Me.PageHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text3, Me.Text4, Me.Text5, Me.Text28, Me.Text23, Me.Text19, Me.Text12, Me.EndPointPrimitive1, Me.StartPointPrimitive2, Me.EndPointPrimitive2, Me.StartPointPrimitive3, Me.EndPointPrimitive3, Me.StartPointPrimitive5, Me.EndPointPrimitive5, Me.StartPointPrimitive6, Me.EndPointPrimitive6, Me.StartPointPrimitive9, Me.EndPointPrimitive9, Me.StartPointPrimitive11, Me.EndPointPrimitive11, Me.StartPointPrimitive1, Me.StartPointPrimitive13, Me.EndPointPrimitive13})
        Me.GroupHeader2.Components.Clear()
        Me.GroupHeader2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text14, Me.Text58, Me.Text15})
        Me.GroupHeader1.Components.Clear()
        Me.GroupHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text10, Me.Text11})
        Me.Data1.Components.Clear()
        Me.Data1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text2, Me.Text8, Me.Text1, Me.Text9, Me.Text31, Me.Text13, Me.Text16, Me.HorizontalLinePrimitive7, Me.StartPointPrimitive20, Me.StartPointPrimitive4, Me.EndPointPrimitive4, Me.EndPointPrimitive20, Me.StartPointPrimitive7, Me.EndPointPrimitive7, Me.StartPointPrimitive8, Me.EndPointPrimitive8, Me.StartPointPrimitive10, Me.EndPointPrimitive10})
        Me.GroupFooterBand1.Components.Clear()
        Me.GroupFooterBand1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text17, Me.Text18})
        Me.ReportSummaryBand1.Components.Clear()
        Me.ReportSummaryBand1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text20, Me.Text21})
        Me.Page1.Components.Clear()
        Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.ReportTitle1, Me.PageFooter1, Me.PageHeader1, Me.Text6, Me.GroupHeader2, Me.GroupHeader1, Me.Data1, Me.GroupFooterBand1, Me.ReportSummaryBand1, Me.Rectangle1, Me.VerticalLine1, Me.VerticalLine2, Me.VerticalLine4, Me.VerticalLine5, Me.VerticalLine9, Me.VerticalLine10, Me.VerticalLine12, Me.VerticalLinePrimitive11, Me.VerticalLinePrimitive1, Me.VerticalLinePrimitive2, Me.VerticalLinePrimitive3, Me.VerticalLinePrimitive4})
        Me.Pages.Clear()
        Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})
        Me.stoc.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("CANT", "CANT", "CANT", GetType(System.Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("DENUMIRE", "DENUMIRE", "DENUMIRE", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_PROD", "ID_PROD", "ID_PROD", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DEN_GEST", "DEN_GEST", "DEN_GEST", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("PRET_I", "PRET_I", "PRET_I", GetType(System.Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_GEST", "ID_GEST", "ID_GEST", GetType(System.Int32)), New Stimulsoft.Report.Dictionary.StiDataColumn("ALES", "ALES", "ALES", GetType(System.Int32)), New Stimulsoft.Report.Dictionary.StiDataColumn("VALOARE", "VALOARE", "VALOARE", GetType(System.Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("DATAI", "DATAI", "DATAI", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CONT_PROD", "CONT_PROD", "CONT_PROD", GetType(System.String))})
        Me.DataSources.Add(Me.stoc)
    End Sub

    ''' <summary>
    ''' This is the typed view over the "stoc" table. Each property converts the current row's
    ''' column through ChangeType to the type declared in the dictionary. The handlers read these
    ''' properties, so a column rename must change both places.
    ''' </summary>
    public class stocDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource
    ''' <summary>
    ''' CANT is read by Text6, Text31, Text13, Text31_Conditions and Data1__Rendering. Because it is
    ''' Decimal, PRET_I * CANT is computed in Decimal arithmetic.
    ''' </summary>
    Public Overridable ReadOnly Property CANT() As Decimal
        Get
            ' Item returns the column value for the row the band is on, and ChangeType turns it
            ' into a Decimal before CDec.
            Return CDec(ChangeType(Me.Item("CANT"), GetType(Decimal), True))
        End Get
    End Property
    Public Overridable ReadOnly Property DENUMIRE() As String
        Get
            Return CStr(ChangeType(Me.Item("DENUMIRE"), GetType(String), True))
        End Get
    End Property
    Public Overridable ReadOnly Property ID_PROD() As String
        Get
            Return CStr(ChangeType(Me.Item("ID_PROD"), GetType(String), True))
        End Get
    End Property
    Public Overridable ReadOnly Property DEN_GEST() As String
        Get
            Return CStr(ChangeType(Me.Item("DEN_GEST"), GetType(String), True))
        End Get
    End Property
    Public Overridable ReadOnly Property PRET_I() As Decimal
        Get
            Return CDec(ChangeType(Me.Item("PRET_I"), GetType(Decimal), True))
        End Get
    End Property
    ''' <summary>
    ''' ID_GEST is both Data1's first sort key and the GroupHeader2 key, so warehouses print in
    ''' ascending numeric order.
    ''' </summary>
    Public Overridable ReadOnly Property ID_GEST() As Integer
        Get
            Return CInt(ChangeType(Me.Item("ID_GEST"), GetType(Integer), True))
        End Get
    End Property
    ''' <summary>
    ''' Only Data1__GetFilter reads this property.
    ''' </summary>
    Public Overridable ReadOnly Property ALES() As Integer
        Get
            Return CInt(ChangeType(Me.Item("ALES"), GetType(Integer), True))
        End Get
    End Property
    Public Overridable ReadOnly Property VALOARE() As Decimal
        Get
            Return CDec(ChangeType(Me.Item("VALOARE"), GetType(Decimal), True))
        End Get
    End Property
    ''' <summary>
    ''' Text16 prints this string unchanged.
    ''' </summary>
    Public Overridable ReadOnly Property DATAI() As String
        Get
            Return CStr(ChangeType(Me.Item("DATAI"), GetType(String), True))
        End Get
    End Property
    ''' <summary>
    ''' CONT_PROD is Data1's second sort key and the GroupHeader1 key. It sorts ascending as a
    ''' string, so account "10" comes before account "9".
    ''' </summary>
    Public Overridable ReadOnly Property CONT_PROD() As String
        Get
            Return CStr(ChangeType(Me.Item("CONT_PROD"), GetType(String), True))
        End Get
    End Property

    ''' <summary>
    ''' Both the name and the alias are "stoc", and Data1.DataSourceName uses the same name.
    ''' Renaming only here unbinds the band.
    ''' </summary>
    Public Sub New()
        MyBase.New("stoc", "stoc")
    End Sub
End Class
#Region " StiReport Designer generated code - do not modify"
    ''' <summary>
    ''' This is the single data source that Data1 binds to by the name "stoc".
    ''' </summary>
    Public stoc As stocDataSource
#End Region    

End Class
