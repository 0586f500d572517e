' Builds a journal register report on Stimulsoft: rows of wtbl are printed by Data1 inside outer
' groups keyed on wtbl.ID and inner groups keyed on wtbl.GRUPA. Title and header texts read public
' fields at render time, and this class never assigns them. Band events share the counters wNrCrt,
' wNrNote and wNrGrups, and the Conditions handlers use these counts to hide totals that would
' only repeat another total. Three sum services add wtbl.SUMA for every row and are reset when the
' inner group, the outer group and Data1 begin. Totals and the page counter are printed as "#%#"
' placeholders and filled in later by the _End functions that the EndRender handlers attach.
Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Read only by Text46, which prints it as the first title line.
    ''' </summary>
    Public var_densoc As String
    Public var_cf As String
    Public varData As String
    Public wDenGest As String
    ''' <summary>
    ''' Row number printed by Text1. Data1_Rendering raises it by one per row. It starts at 0 as a
    ''' Long field, and GroupFooterBand1_AfterPrint may set it back to 1.
    ''' </summary>
    Public wNrCrt As Long
    ''' <summary>
    ''' When True, GroupFooterBand1_AfterPrint sets wNrCrt back to 1 after every outer group footer.
    ''' When False, numbering runs on across the whole report.
    ''' </summary>
    Public varResetNrc As Boolean
    ''' <summary>
    ''' Count of outer (wtbl.ID) groups begun so far. ReportSummary1_Conditions hides the grand
    ''' total while it is below 2.
    ''' </summary>
    Public wNrNote As Int32
    ''' <summary>
    ''' Count of inner (wtbl.GRUPA) groups inside the current outer group. It is cleared by
    ''' GroupHeaderBand1_BeginRender and raised by GroupHeaderBand2_BeginRender. Panel1_Conditions
    ''' reads it.
    ''' </summary>
    Public wNrGrups As Int32
    Public pPer As String
    Public vAdresa As String
    Public vCapital As String

#Region "Report Components"
    Public Page1 As Stimulsoft.Report.Components.StiPage
    Public ReportTitle1 As Stimulsoft.Report.Components.StiReportTitleBand
    Public Text46 As Stimulsoft.Report.Components.StiText
    Public Text27 As Stimulsoft.Report.Components.StiText
    Public Text47 As Stimulsoft.Report.Components.StiText
    Public Text2 As Stimulsoft.Report.Components.StiText
    Public Text131 As Stimulsoft.Report.Components.StiText
    Public Text132 As Stimulsoft.Report.Components.StiText
    Public PageFooter1 As Stimulsoft.Report.Components.StiPageFooterBand
    Public Text44 As Stimulsoft.Report.Components.StiText
    Public Text45 As Stimulsoft.Report.Components.StiText
    Public PageHeaderBand1 As Stimulsoft.Report.Components.StiPageHeaderBand
    Public Text3 As Stimulsoft.Report.Components.StiText
    Public Text5 As Stimulsoft.Report.Components.StiText
    Public Text7 As Stimulsoft.Report.Components.StiText
    Public Text9 As Stimulsoft.Report.Components.StiText
    Public Text14 As Stimulsoft.Report.Components.StiText
    Public Text11 As Stimulsoft.Report.Components.StiText
    Public Text13 As Stimulsoft.Report.Components.StiText
    Public Text15 As Stimulsoft.Report.Components.StiText
    Public HorizontalLine1 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive1 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive1 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive2 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive3 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive3 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive4 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive4 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive5 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive8 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive8 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive13 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive13 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLinePrimitive1 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive6 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive6 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive5 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive2 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLine2 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public GroupHeaderBand1 As Stimulsoft.Report.Components.StiGroupHeaderBand
    Public GroupHeaderBand2 As Stimulsoft.Report.Components.StiGroupHeaderBand
    Public Text29 As Stimulsoft.Report.Components.StiText
    Public Text31 As Stimulsoft.Report.Components.StiText
    Public HorizontalLinePrimitive4 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public EndPointPrimitive7 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive9 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive9 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive7 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public Data1 As Stimulsoft.Report.Components.StiDataBand
    Public Text1 As Stimulsoft.Report.Components.StiText
    Public Text19 As Stimulsoft.Report.Components.StiText
    Public Text21 As Stimulsoft.Report.Components.StiText
    Public Text16 As Stimulsoft.Report.Components.StiText
    Public Text18 As Stimulsoft.Report.Components.StiText
    Public Text20 As Stimulsoft.Report.Components.StiText
    Public StartPointPrimitive15 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive15 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive14 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive14 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public GroupFooterBand1 As Stimulsoft.Report.Components.StiGroupFooterBand
    Public Text4 As Stimulsoft.Report.Components.StiText
    Public Text22 As Stimulsoft.Report.Components.StiText
    Public Text22_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text24 As Stimulsoft.Report.Components.StiText
    Public HorizontalLinePrimitive2 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive10 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive11 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive11 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive10 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public GroupFooterBand2 As Stimulsoft.Report.Components.StiGroupFooterBand
    Public Panel1 As Stimulsoft.Report.Components.StiPanel
    Public Text25 As Stimulsoft.Report.Components.StiText
    Public Text26 As Stimulsoft.Report.Components.StiText
    Public Text26_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text28 As Stimulsoft.Report.Components.StiText
    Public HorizontalLinePrimitive3 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive12 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive12 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive16 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive16 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLinePrimitive6 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public ReportSummary1 As Stimulsoft.Report.Components.StiReportSummaryBand
    Public Text8 As Stimulsoft.Report.Components.StiText
    Public Text23 As Stimulsoft.Report.Components.StiText
    Public Text23_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public VerticalLine1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine3 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine4 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine5 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine8 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine13 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine12 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine14 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive3 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive4 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive5 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive6 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive7 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public Page1_Watermark As Stimulsoft.Report.Components.StiWatermark
    Public Report_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings
    ''' <summary>
    ''' Data source whose current row supplies every wtbl.* value read by the group, data and total
    ''' handlers below.
    ''' </summary>
    Public wtbl As wtblDataSource
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Each __GetValue handler sets e.Value to the text the matching component prints. [ToString]
    ''' with True turns the field into a string for that component.
    ''' </summary>
    Public Sub Text46__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = [ToString](sender, var_densoc, True)
    End Sub

    Public Sub Text27__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "REGISTRU JURNAL"
    End Sub

    Public Sub Text47__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The fixed label is joined to var_cf, so the label still prints even when var_cf gives an
        ' empty string.
        e.Value = "Cod fiscal : " + [ToString](sender, var_cf, True)
    End Sub

    Public Sub Text2__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = [ToString](sender, pPer, True)
    End Sub

    Public Sub Text131__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = [ToString](sender, vAdresa, True)
    End Sub

    Public Sub Text132__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = [ToString](sender, vCapital, True)
    End Sub

    Public Sub Text44__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The "#%#" prefix together with StoreToPrinted makes Stimulsoft keep this expression for
        ' later evaluation. TotalPageCount is only known once every page exists, and
        ' Text44_GetValue_End supplies the final text.
        e.Value = "#%#pagina {PageNumber} din {TotalPageCount}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Builds the final footer text once paging is done. For example, PageNumber 2 and
    ''' TotalPageCount 5 give "pagina 2 din 5".
    ''' </summary>
    Public Function Text44_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim Text44_GetValue_End_temp_value As String = "pagina " + [ToString](sender, PageNumber, True) + " din " + [ToString](sender, TotalPageCount, True)
        Return Text44_GetValue_End_temp_value
    End Function

    Public Sub Text45__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "(c)Northwind Ltd  www.northwind.example"
    End Sub

    Public Sub Text3__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Nr.Crt."
    End Sub

    Public Sub Text5__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Data Inreg."
    End Sub

    Public Sub Text7__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Document"
    End Sub

    Public Sub Text9__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Explicatii"
    End Sub

    Public Sub Text14__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Suma"
    End Sub

    Public Sub Text11__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Debitoare"
    End Sub

    Public Sub Text13__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Creditoare"
    End Sub

    Public Sub Text15__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Simbol Conturi"
    End Sub

    ''' <summary>
    ''' Group condition for the outer group. A new GroupHeaderBand1 group starts whenever wtbl.ID
    ''' changes between consecutive rows.
    ''' </summary>
    Public Sub GroupHeaderBand1__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        e.Value = wtbl.ID
    End Sub
    ''' <summary>
    ''' Starts a new outer group. It counts the group in wNrNote and clears wNrGrups, so the
    ''' inner-group count that Panel1_Conditions later checks covers only this ID.
    ''' </summary>
    Public Sub GroupHeaderBand1_BeginRender(ByVal sender As Object, ByVal e As EventArgs)
        wNrNote = wNrNote + 1
        wNrGrups = 0
    End Sub

    ''' <summary>
    ''' Group condition for the inner group, nested under the wtbl.ID group. It breaks whenever
    ''' wtbl.GRUPA changes.
    ''' </summary>
    Public Sub GroupHeaderBand2__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        e.Value = wtbl.GRUPA
    End Sub

    Public Sub Text29__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Prints the group name after a dash and five spaces. A DENUMIRE of "X" prints as "-
        ' X".
        e.Value = "-     " + [ToString](sender, wtbl.DENUMIRE, True)
    End Sub

    Public Sub Text31__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Labels the inner group as ID dot GRUPA. ID 3 with GRUPA 2 prints "3.2". Text24 uses the
        ' same form in the inner footer.
        e.Value = [ToString](sender, wtbl.ID, True) + "." + [ToString](sender, wtbl.GRUPA, True)
    End Sub
    ''' <summary>
    ''' Counts inner groups within the current outer group. Two GRUPA values under one ID leave
    ''' wNrGrups at 2, which lets Panel1 print.
    ''' </summary>
    Public Sub GroupHeaderBand2_BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        wNrGrups = wNrGrups + 1
    End Sub

    Public Sub Text1__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Prints the row counter with a trailing dot, so wNrCrt 7 shows as "7.".
        e.Value = [ToString](sender, wNrCrt, True) + "."
    End Sub

    Public Sub Text19__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = [ToString](sender, wtbl.CONTB, True)
    End Sub

    Public Sub Text21__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' CheckExcelValue is applied to the amount before Text21's own TextFormat formats it, so
        ' the column's number format decides how the amount looks.
        e.Value = Text21.TextFormat.Format(CheckExcelValue(sender, wtbl.SUMA))
    End Sub

    Public Sub Text16__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The null test looks up the column by its "wtbl.DATA" name. Null dates print a single
        ' space instead of being passed to the date format.
        If Stimulsoft.Report.StiNullValuesHelper.IsNull(Me, "wtbl.DATA") Then
            e.Value = " "
        Else
            e.Value = Text16.TextFormat.Format(CheckExcelValue(sender, wtbl.DATA))
        End If
    End Sub

    Public Sub Text18__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = [ToString](sender, wtbl.EXPLICATII, True)
    End Sub

    Public Sub Text20__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = [ToString](sender, wtbl.CONTC, True)
    End Sub

    ''' <summary>
    ''' Advances the row number once for each data row rendered. Text1 prints the result.
    ''' </summary>
    Public Sub Data1_Rendering(ByVal sender As Object, ByVal e As System.EventArgs)
        wNrCrt = wNrCrt + 1
    End Sub

    Public Sub Text4__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Total nota "
    End Sub

    Public Sub Text22__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Inner-group total. It is printed as a placeholder and replaced through
        ' Text22_GetValue_End when GroupHeaderBand2__EndRender runs.
        e.Value = "#%#{Sum(Data1,wtbl.SUMA)}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Reads Text22_Sum, which holds the SUMA values added since the current inner group began.
    ''' ChangeType turns the result into Decimal before Text22's format is applied.
    ''' </summary>
    Public Function Text22_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim Text22_GetValue_End_temp_value As String = Text22.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text22_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return Text22_GetValue_End_temp_value
    End Function

    Public Sub Text24__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = [ToString](sender, wtbl.ID, True) + "." + [ToString](sender, wtbl.GRUPA, True)
    End Sub

    ''' <summary>
    ''' Runs after each outer group footer prints, so a reset affects only rows in later groups.
    ''' </summary>
    Public Sub GroupFooterBand1_AfterPrint(ByVal sender As Object, ByVal e As System.EventArgs)
        If varResetNrc Then
            wNrCrt = 1
        End If
    End Sub

    ''' <summary>
    ''' Hides this panel when the current outer group held fewer than two inner groups. With one
    ''' GRUPA under an ID, wNrGrups is 1, and the note total here would equal the single inner total
    ''' just printed. The brush and border are cleared along with Enabled = False.
    ''' </summary>
    Private Sub Panel1_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If wNrGrups < 2 Then
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text25__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Total nota "
    End Sub

    Public Sub Text26__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Outer-group total over all rows of the current wtbl.ID. It is resolved through
        ' Text26_GetValue_End when GroupHeaderBand1__EndRender runs.
        e.Value = "#%#{Sum(Data1,wtbl.SUMA)}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Same conversion as Text22_GetValue_End, but reads Text26_Sum, which
    ''' GroupHeaderBand1__BeginRender resets at each new ID.
    ''' </summary>
    Public Function Text26_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim Text26_GetValue_End_temp_value As String = Text26.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text26_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return Text26_GetValue_End_temp_value
    End Function

    Public Sub Text28__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = [ToString](sender, wtbl.ID, True)
    End Sub

    ''' <summary>
    ''' Hides the grand total when fewer than two outer groups were started. With a single note,
    ''' wNrNote is 1 and the grand total would equal that note's total.
    ''' </summary>
    Private Sub ReportSummary1_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If wNrNote < 2 Then
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text8__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL GENERAL :"
    End Sub

    Public Sub Text23__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Grand total over Data1, resolved through Text23_GetValue_End when Data1__EndRender runs.
        e.Value = "#%#{Sum(Data1,wtbl.SUMA)}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Reads Text23_Sum, which is reset only when Data1 begins. It therefore covers every row
    ''' rendered since then.
    ''' </summary>
    Public Function Text23_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim Text23_GetValue_End_temp_value As String = Text23.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text23_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return Text23_GetValue_End_temp_value
    End Function

    ''' <summary>
    ''' Clears the inner-group sum and Text22's stored text when an inner group starts. Without
    ''' this, amounts from the previous GRUPA would carry into the next total.
    ''' </summary>
    Public Sub GroupHeaderBand2__BeginRender(ByVal sender As Object, ByVal e As EventArgs)
        Text22_Sum.Init()
        Text22.TextValue = ""
    End Sub
    ''' <summary>
    ''' Attaches the delegate that turns Text22's placeholder into the finished sum once the group's
    ''' rows are done.
    ''' </summary>
    Public Sub GroupHeaderBand2__EndRender(ByVal sender As Object, ByVal e As EventArgs)
        Text22.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text22_GetValue_End))
    End Sub

    ''' <summary>
    ''' Resets the outer-group sum at each new wtbl.ID, so Text26 totals only that ID's rows.
    ''' </summary>
    Public Sub GroupHeaderBand1__BeginRender(ByVal sender As Object, ByVal e As EventArgs)
        Text26_Sum.Init()
        Text26.TextValue = ""
    End Sub
    ''' <summary>
    ''' Attaches Text26_GetValue_End once the outer group's rows have all been added.
    ''' </summary>
    Public Sub GroupHeaderBand1__EndRender(ByVal sender As Object, ByVal e As EventArgs)
        Text26.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text26_GetValue_End))
    End Sub

    ''' <summary>
    ''' Resets the grand-total sum when Data1 begins rendering, before any row is added.
    ''' </summary>
    Public Sub Data1__BeginRender(ByVal sender As Object, ByVal e As EventArgs)
        Text23_Sum.Init()
        Text23.TextValue = ""
    End Sub
    ''' <summary>
    ''' Attaches Text23_GetValue_End after the last data row, when Text23_Sum holds the full total.
    ''' </summary>
    Public Sub Data1__EndRender(ByVal sender As Object, ByVal e As EventArgs)
        Text23.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text23_GetValue_End))
    End Sub

    ''' <summary>
    ''' Adds the current row's SUMA to all three running sums at once. Each sum differs only in when
    ''' it was last reset. For example, amounts 10 and 5 in one GRUPA, followed by 20 in the next
    ''' GRUPA of the same ID, give inner totals 15 and 20, an outer total of 35, and a grand total
    ''' of at least 35.
    ''' </summary>
    Public Sub Data1__Rendering(ByVal sender As Object, ByVal e As EventArgs)
        Text22_Sum.CalcItem(wtbl.SUMA)
        Text26_Sum.CalcItem(wtbl.SUMA)
        Text23_Sum.CalcItem(wtbl.SUMA)
    End Sub

    ''' <summary>
    ''' Runs at the very end of the report, when TotalPageCount is known. Only then can Text44's
    ''' page-counter placeholder be given its final text.
    ''' </summary>
    Public Sub ReportWordsToEnd__EndRender(ByVal sender As Object, ByVal e As EventArgs)
        Text44.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text44_GetValue_End))
    End Sub

End Class
