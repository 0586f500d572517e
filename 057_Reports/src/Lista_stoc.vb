' Builds a stock-list report for a period on top of a Stimulsoft report: a page header with column
' captions, a store group (ID_GEST) containing an account group (CONT_PROD), a data band over the
' stoc rows, and group footers plus a report summary holding decimal totals. Every visible value
' comes from an event handler, which returns either a fixed caption, a field of the current stoc
' row, or a figure derived from it. The opening quantity is rebuilt as CANT - INTRARE + IESIRE,
' and the row values are that quantity or a movement times a price, rounded to 2 decimals. Page
' numbers and totals return a "#%#" expression with StoreToPrinted set, so the engine fills them
' in later through the matching _GetValue_End function. The caller must set the public var_ and
' flag fields before rendering, because the handlers read them while pages are produced.
Imports System

Partial Public Class Lista_stoc
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Header strings supplied by the caller. var_per is the period shown in the title and var_cf
    ''' is the fiscal code. Both pass through ToString, so they are set before rendering.
    ''' </summary>
    Public var_per As String, var_cf As String
    ''' <summary>
    ''' Name printed in the page header by Text46, supplied by the caller.
    ''' </summary>
    Public var_densoc As String
    Public wversDemo As Integer
    ''' <summary>
    ''' Switch for the quantity totals in the footers. When it is 0, Text43_Conditions and
    ''' Text68_Conditions disable those cells. Any other value leaves them shown.
    ''' </summary>
    Public wVzTCant As Integer
    ''' <summary>
    ''' Chooses the caption of the exit-price column in Text36. A value of 1 gives plain "iesire ".
    ''' Any other value, 0 included, appends "-TVA".
    ''' </summary>
    Public vPrIesCuTVA As Integer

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
    Public Text18 As Stimulsoft.Report.Components.StiText
    Public Text20 As Stimulsoft.Report.Components.StiText
    Public Text21 As Stimulsoft.Report.Components.StiText
    Public Text22 As Stimulsoft.Report.Components.StiText
    Public Text23 As Stimulsoft.Report.Components.StiText
    Public Text25 As Stimulsoft.Report.Components.StiText
    Public Text26 As Stimulsoft.Report.Components.StiText
    Public Text28 As Stimulsoft.Report.Components.StiText
    Public Text29 As Stimulsoft.Report.Components.StiText
    Public Text30 As Stimulsoft.Report.Components.StiText
    Public Text32 As Stimulsoft.Report.Components.StiText
    Public Text33 As Stimulsoft.Report.Components.StiText
    Public Text34 As Stimulsoft.Report.Components.StiText
    Public Text35 As Stimulsoft.Report.Components.StiText
    Public Text36 As Stimulsoft.Report.Components.StiText
    Public Text37 As Stimulsoft.Report.Components.StiText
    Public Text38 As Stimulsoft.Report.Components.StiText
    Public Text61 As Stimulsoft.Report.Components.StiText
    Public Text62 As Stimulsoft.Report.Components.StiText
    Public EndPointPrimitive1 As Stimulsoft.Report.Components.StiEndPointPrimitive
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
    Public StartPointPrimitive7 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive7 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive8 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive8 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive10 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive9 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive9 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive10 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive11 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive11 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive12 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive12 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive1 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive14 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive14 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public Text6 As Stimulsoft.Report.Components.StiText
    Public GroupHeader2 As Stimulsoft.Report.Components.StiGroupHeaderBand
    Public Text14 As Stimulsoft.Report.Components.StiText
    Public Text15 As Stimulsoft.Report.Components.StiText
    Public Text58 As Stimulsoft.Report.Components.StiText
    Public GroupHeader1 As Stimulsoft.Report.Components.StiGroupHeaderBand
    Public Text10 As Stimulsoft.Report.Components.StiText
    Public Text11 As Stimulsoft.Report.Components.StiText
    Public Data1 As Stimulsoft.Report.Components.StiDataBand
    Public Text2 As Stimulsoft.Report.Components.StiText
    Public Text8 As Stimulsoft.Report.Components.StiText
    Public Text1 As Stimulsoft.Report.Components.StiText
    Public Text9 As Stimulsoft.Report.Components.StiText
    Public Text19 As Stimulsoft.Report.Components.StiText
    Public Text24 As Stimulsoft.Report.Components.StiText
    Public Text27 As Stimulsoft.Report.Components.StiText
    Public Text31 As Stimulsoft.Report.Components.StiText
    Public Text39 As Stimulsoft.Report.Components.StiText
    Public Text40 As Stimulsoft.Report.Components.StiText
    Public Text41 As Stimulsoft.Report.Components.StiText
    Public Text42 As Stimulsoft.Report.Components.StiText
    Public Text64 As Stimulsoft.Report.Components.StiText
    Public GroupFooter1 As Stimulsoft.Report.Components.StiGroupFooterBand
    Public Text12 As Stimulsoft.Report.Components.StiText
    Public Text13 As Stimulsoft.Report.Components.StiText
    Public Text48 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Each TextNN_Sum service holds the running decimal total behind the TextNN of the same
    ''' number. The matching TextNN_GetValue_End reads it back, converts it to Decimal and formats
    ''' it once the band's rows are done.
    ''' </summary>
    Public Text48_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text49 As Stimulsoft.Report.Components.StiText
    Public Text49_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text65 As Stimulsoft.Report.Components.StiText
    Public Text65_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text43 As Stimulsoft.Report.Components.StiText
    Public Text43_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text68 As Stimulsoft.Report.Components.StiText
    Public Text68_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text71 As Stimulsoft.Report.Components.StiText
    Public Text71_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text75 As Stimulsoft.Report.Components.StiText
    Public Text75_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public GroupFooter2 As Stimulsoft.Report.Components.StiGroupFooterBand
    Public Text16 As Stimulsoft.Report.Components.StiText
    Public Text17 As Stimulsoft.Report.Components.StiText
    Public Text50 As Stimulsoft.Report.Components.StiText
    Public Text50_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text51 As Stimulsoft.Report.Components.StiText
    Public Text51_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text59 As Stimulsoft.Report.Components.StiText
    Public Text66 As Stimulsoft.Report.Components.StiText
    Public Text66_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text60 As Stimulsoft.Report.Components.StiText
    Public Text60_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text69 As Stimulsoft.Report.Components.StiText
    Public Text69_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text72 As Stimulsoft.Report.Components.StiText
    Public Text72_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text76 As Stimulsoft.Report.Components.StiText
    Public Text76_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public ReportSummary1 As Stimulsoft.Report.Components.StiReportSummaryBand
    Public Text56 As Stimulsoft.Report.Components.StiText
    Public Text52 As Stimulsoft.Report.Components.StiText
    Public Text52_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text53 As Stimulsoft.Report.Components.StiText
    Public Text53_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text54 As Stimulsoft.Report.Components.StiText
    Public Text55 As Stimulsoft.Report.Components.StiText
    Public Text57 As Stimulsoft.Report.Components.StiText
    Public Text67 As Stimulsoft.Report.Components.StiText
    Public Text67_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text63 As Stimulsoft.Report.Components.StiText
    Public Text63_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text70 As Stimulsoft.Report.Components.StiText
    Public Text70_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text73 As Stimulsoft.Report.Components.StiText
    Public Text73_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text74 As Stimulsoft.Report.Components.StiText
    Public Text74_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public HorizontalLine1 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLine2 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLine3 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public Rectangle1 As Stimulsoft.Report.Components.StiRectanglePrimitive
    Public VerticalLine1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine3 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine4 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine5 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine6 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine7 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine8 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine9 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine10 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine11 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public Page1_Watermark As Stimulsoft.Report.Components.StiWatermark
    Public Lista_stoc_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings
    ''' <summary>
    ''' The data source behind Data1. Its fields always refer to the row being rendered, so the same
    ''' handler gives a different value on each row and each group.
    ''' </summary>
    Public stoc As stocDataSource

    ''' <summary>
    ''' InitializeComponent runs here, before any handler can fire, because every handler uses the
    ''' component fields and stoc.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Public Sub Text7__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        ' The title shows the period text. For example, var_per "01-31 martie" gives "Lista stoc
        ' perioada  01-31 martie", with two spaces before the period.
        e.Value = "Lista stoc perioada  " & ToString(sender, var_per, True)

    End Sub

    Public Sub Text46__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = ToString(sender, var_densoc, True)

    End Sub

    Public Sub Text47__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        ' Prefixes the caller's fiscal code with its label. An unset var_cf goes through ToString
        ' like any other value.
        e.Value = "Cod fiscal : " & ToString(sender, var_cf, True)

    End Sub

    Public Sub Text44__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        ' The page total is unknown until every page exists. For that reason only a "#%#"
        ' placeholder is stored here, and Text44_GetValue_End produces the real text later.
        e.Value = "#%#pagina {PageNumber} din {TotalPageCount}"
        e.StoreToPrinted = True

    End Sub

    Public Function Text44_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As [String]

        ' Runs after rendering, when TotalPageCount is final. For example, the second of five
        ' pages reads "pagina 2 din 5".
        Dim result = "pagina " & ToString(sender, PageNumber, True) & " din " & ToString(sender, TotalPageCount, True)
        Return result

    End Function

    Public Sub Text45__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = "(c) Northwind Systems    www.northwind.example" & vbCrLf

    End Sub

    Public Sub Text3__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = "Nr.crt"

    End Sub

    Public Sub Text4__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = "Denumire articol"

    End Sub

    Public Sub Text5__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = "Cod"

    End Sub

    Public Sub Text18__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = "U.M."

    End Sub

    Public Sub Text20__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = "Cantitate"

    End Sub

    Public Sub Text21__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = "Cantitate"

    End Sub

    Public Sub Text22__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = "INITIALA"

    End Sub

    Public Sub Text23__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = "INTRATA"

    End Sub

    Public Sub Text25__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = "Cantitate"

    End Sub

    Public Sub Text26__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = "IESITA"

    End Sub

    Public Sub Text28__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = "Pret unitar"

    End Sub

    Public Sub Text29__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = "Cantitate"

    End Sub

    Public Sub Text30__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = "FINALA"

    End Sub

    Public Sub Text32__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = "intrare-TVA"

    End Sub

    Public Sub Text33__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = "Valoare"

    End Sub

    Public Sub Text34__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = "intrare"

    End Sub

    Public Sub Text35__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = "Pret unitar"

    End Sub

    Public Sub Text36__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        ' The IIF result is a plain string, so ToString only passes it through. With vPrIesCuTVA =
        ' 1 the caption is "iesire " with its trailing space. Otherwise it is "iesire -TVA".
        e.Value = "iesire " & ToString(sender, IIF(Me.vPrIesCuTVA = 1, "", "-TVA"), True)

    End Sub

    Public Sub Text37__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = "Valoare"

    End Sub

    Public Sub Text38__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = "iesire"

    End Sub

    Public Sub Text61__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = "Valoare"

    End Sub

    Public Sub Text62__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = " Initiala"

    End Sub

    Public Sub Text6__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        ' Writes CANT through ToString as plain text. Unlike the data-band cells, it does not use
        ' a TextFormat.
        e.Value = ToString(sender, stoc.CANT, True)

    End Sub

    Public Sub GroupHeader2__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiValueEventArgs)

        ' Group condition for the outer group. A new store group opens whenever ID_GEST differs
        ' from the previous row. The rows must therefore arrive ordered by ID_GEST, or one store
        ' would be split into several groups.
        e.Value = stoc.ID_GEST

    End Sub

    Public Sub Text14__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = "Gestiune : "

    End Sub

    Public Sub Text15__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = ToString(sender, stoc.DEN_GEST, True)

    End Sub

    Public Sub Text58__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        ' Shows the store identifier next to its name from Text15. Both are read from the first
        ' row of the group.
        e.Value = ToString(sender, stoc.ID_GEST, True)

    End Sub

    Public Sub GroupHeader1__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiValueEventArgs)

        ' Group condition for the inner group. A new account group opens whenever CONT_PROD
        ' changes within the current store.
        e.Value = stoc.CONT_PROD

    End Sub

    Public Sub Text10__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = "Cont : "

    End Sub

    Public Sub Text11__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = ToString(sender, stoc.CONT_PROD, True)

    End Sub

    ''' <summary>
    ''' Sort key that matches GroupHeader2's condition. It keeps all rows of one store together.
    ''' </summary>
    Public Function GetData1_Sort1() As [Object]

        Dim result = stoc.ID_GEST
        Return result

    End Function

    ''' <summary>
    ''' Second sort key, matching GroupHeader1's condition. Within a store it keeps the rows of each
    ''' account together, so each account totals once.
    ''' </summary>
    Public Function GetData1_Sort3() As [Object]

        Dim result = stoc.CONT_PROD
        Return result

    End Function

    ''' <summary>
    ''' Last sort key. Within one account, rows are listed by article name.
    ''' </summary>
    Public Function GetData1_Sort5() As [Object]

        Dim result = stoc.DENUMIRE
        Return result

    End Function

    Private Sub Text2_Conditions(sender As Object, e As EventArgs)

        ' Uses the rebuilt opening quantity, the same expression Text2__GetValue shows. For
        ' example, CANT 5, INTRARE 8, IESIRE 1 gives 5 - 8 + 1 = -2, which is below 0, so the cell
        ' is highlighted.
        If stoc.CANT - stoc.INTRARE + stoc.IESIRE < 0 Then
            ' A negative opening stock gets red text on a transparent background in regular Arial
            ' 8. When the quantity is 0 or more, the component keeps its designed style.
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = True
        End If

    End Sub

    Public Sub Text2__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        ' Treats CANT as the closing quantity and works back to the opening one by removing what
        ' came in and adding back what went out. For example, CANT 10, INTRARE 4, IESIRE 3 gives
        ' 10 - 4 + 3 = 9.
        e.Value = Text2.TextFormat.Format(CheckExcelValue(sender, stoc.CANT - stoc.INTRARE + stoc.IESIRE))

    End Sub

    Public Sub Text8__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        ' Line is the row's position within the data band. A trailing dot is added, so the third
        ' row shows "3.".
        e.Value = ToString(sender, Line, True) & "."

    End Sub

    Public Sub Text1__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = ToString(sender, stoc.DENUMIRE, True)

    End Sub

    Public Sub Text9__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = ToString(sender, stoc.ID_PROD, True)

    End Sub

    Public Sub Text19__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = ToString(sender, stoc.UM, True)

    End Sub

    Public Sub Text24__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        ' Quantity received in the period, formatted with the cell's own TextFormat after
        ' CheckExcelValue.
        e.Value = Text24.TextFormat.Format(CheckExcelValue(sender, stoc.INTRARE))

    End Sub

    Public Sub Text27__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        ' Quantity issued in the period, formatted the same way as the received quantity.
        e.Value = Text27.TextFormat.Format(CheckExcelValue(sender, stoc.IESIRE))

    End Sub

    Private Sub Text31_Conditions(sender As Object, e As EventArgs)

        ' Unlike Text2_Conditions, this tests the closing quantity CANT itself. A negative stock
        ' at the end of the period is shown in red and bold.
        If stoc.CANT < 0 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = True
        End If

    End Sub

    Public Sub Text31__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        ' Closing quantity, shown as it comes from the data with no derivation.
        e.Value = Text31.TextFormat.Format(CheckExcelValue(sender, stoc.CANT))

    End Sub

    Public Sub Text39__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = Text39.TextFormat.Format(CheckExcelValue(sender, stoc.PRET_I))

    End Sub

    Public Sub Text40__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        ' Value received = entry price times quantity received, rounded to 2 decimals per row. For
        ' example, 3.333 × 3 = 9.999, which rounds to 10.00. Text48 uses the same expression, so
        ' the footer total equals the sum of the printed row values.
        e.Value = Text40.TextFormat.Format(CheckExcelValue(sender, Math.Round(stoc.PRET_I * stoc.INTRARE, 2)))

    End Sub

    Public Sub Text41__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        ' Exit price. It may or may not include VAT, as the caption from vPrIesCuTVA states. This
        ' handler shows the field unchanged.
        e.Value = Text41.TextFormat.Format(CheckExcelValue(sender, stoc.PRET_EA))

    End Sub

    Public Sub Text42__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        ' Value issued = exit price times quantity issued, rounded to 2 decimals per row. Text49
        ' repeats this exact expression for its total.
        e.Value = Text42.TextFormat.Format(CheckExcelValue(sender, Math.Round(stoc.PRET_EA * stoc.IESIRE, 2)))

    End Sub

    Public Sub Text64__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        ' Opening value uses the entry price together with the rebuilt opening quantity. For
        ' example, PRET_I 2.50 with CANT 10, INTRARE 4, IESIRE 3 gives 2.50 × 9 = 22.50. Text65
        ' sums the same expression.
        e.Value = Text64.TextFormat.Format(CheckExcelValue(sender, Math.Round(stoc.PRET_I * (stoc.CANT - stoc.INTRARE + stoc.IESIRE), 2)))

    End Sub

    Public Sub Text12__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = "TOTAL cont : "

    End Sub

    Public Sub Text13__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        ' The account footer repeats the group's account. At this point stoc still points at a row
        ' of the group being closed.
        e.Value = ToString(sender, stoc.CONT_PROD, True)

    End Sub

    Public Sub Text48__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        ' A placeholder for the total of received value over Data1's rows in this group. Each row
        ' is rounded before it is added, so the total matches the column of Text40.
        e.Value = "#%#{Sum(Data1,(Math.Round((stoc.INTRARE)*(stoc.PRET_I),2)))}"
        e.StoreToPrinted = True

    End Sub

    Public Function Text48_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As [String]

        ' Called after the group ends. The accumulated sum is converted to Decimal before
        ' formatting, so the format applies to a number, not to an object of unknown type.
        Dim result = Text48.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text48_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return result

    End Function

    Public Sub Text49__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        ' Placeholder for the total of issued value. It sums the same rounded per-row product that
        ' Text42 shows.
        e.Value = "#%#{Sum(Data1,(Math.Round((stoc.IESIRE)*(stoc.PRET_EA),2)))}"
        e.StoreToPrinted = True

    End Sub

    Public Function Text49_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As [String]

        ' Reads the issued-value total from Text49_Sum once the group is complete, then converts
        ' and formats it as Text48 does.
        Dim result = Text49.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text49_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return result

    End Function

    Public Sub Text65__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        ' Placeholder for the total opening value. It repeats the per-row expression of Text64, so
        ' the group total equals the sum of that column.
        e.Value = "#%#{Sum(Data1,(Math.Round((stoc.CANT-stoc.INTRARE+stoc.IESIRE)*(stoc.PRET_I),2)))}"
        e.StoreToPrinted = True

    End Sub

    Public Function Text65_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As [String]

        ' Formats the opening-value total held by Text65_Sum after the group ends.
        Dim result = Text65.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text65_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return result

    End Function

    Private Sub Text43_Conditions(sender As Object, e As EventArgs)

        ' Applies only when wVzTCant is 0. In that case the received-quantity total loses its
        ' borders and is disabled, so it is not shown.
        If wVzTCant = 0 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If

    End Sub

    Public Sub Text43__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        ' Placeholder for the total quantity received. It adds raw INTRARE values with no
        ' rounding, unlike the value totals.
        e.Value = "#%#{Sum(Data1,(stoc.INTRARE))}"
        e.StoreToPrinted = True

    End Sub

    Public Function Text43_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As [String]

        ' Reads the received-quantity total once the group ends. When wVzTCant is 0 the component
        ' is disabled by Text43_Conditions, so this text is not shown.
        Dim result = Text43.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text43_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return result

    End Function

    Private Sub Text68_Conditions(sender As Object, e As EventArgs)

        ' Same rule as Text43_Conditions, applied to the issued-quantity total: with wVzTCant = 0
        ' the cell is disabled and its borders are cleared.
        If wVzTCant = 0 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If

    End Sub

    Public Sub Text68__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        ' Placeholder for the total quantity issued. It adds raw IESIRE values and is resolved
        ' later from Text68_Sum, like the other deferred totals.
        e.Value = "#%#{Sum(Data1,(stoc.IESIRE))}"
        e.StoreToPrinted = True

    End Sub

End Class
