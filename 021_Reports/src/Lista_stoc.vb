' Defines a stock listing report on the Stimulsoft engine, where each handler supplies the text of
' one report component from the current row of the stoc data source or from public string fields
' set before rendering. Data1 keeps only rows whose ALES equals 1 and sorts them by DENUMIRE,
' while the two group headers take their grouping values from DEN_GEST and CONT_PROD. Row
' quantities and values are derived from INTRAT, IESIT, R_I, R_E, PRET_I and PRET_EAT, and the
' footer sum expressions repeat those formulas with the same per-row rounding, so totals agree
' with the printed rows. Page numbers and sums are written as deferred placeholders and resolved
' later by the matching _GetValue_End functions, which read the sum service fields. Condition
' handlers turn negative quantities red and disable two gestiune header cells when ID_GEST is
' zero.
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Dictionary
Imports Stimulsoft.Report.Print
Imports System
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms
Partial Public Class Lista_stoc
    Inherits Stimulsoft.Report.StiReport
	''' <summary>
	''' Filled by the calling code before the report renders; the title handlers read var_d1,
	''' var_d2, var_densoc and var_cf and print them as they are, so an empty value leaves that part
	''' of its line blank.
	''' </summary>
	Public var_lunaRO, var_an, var_cf, var_densoc, var_d1, var_d2 As String
	Public wversDemo As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Builds the period line by placing var_d1 and var_d2 on either side of " - ", after the fixed
    ''' caption text.
    ''' </summary>
    Sub Text7__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Lista stoc perioada  " & ToString(sender, var_d1, True) & " - " & ToString(sender, var_d2, True)
    End Sub
    ''' <summary>
    ''' Takes the engine's Time value through CheckExcelValue and formats it with Text43's own
    ''' TextFormat, so the shown pattern follows that component's format setting, not a fixed
    ''' pattern in code.
    ''' </summary>
    Sub Text43__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text43.TextFormat.Format(CheckExcelValue(sender, Time))
    End Sub
    Sub Text46__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_densoc, True)
    End Sub
    Sub Text47__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cod fiscal : " & ToString(sender, var_cf, True)
    End Sub
    ''' <summary>
    ''' The "#%#" placeholder with StoreToPrinted = true keeps the expression on the printed
    ''' component. The final text comes from Text44_GetValue_End, because TotalPageCount is only
    ''' known once every page has been rendered.
    ''' </summary>
    Sub Text44__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#pagina {PageNumber}/{TotalPageCount}"
        e.StoreToPrinted = true
    End Sub
    ''' <summary>
    ''' Produces the resolved page text from PageNumber and TotalPageCount, e.g. the third of five
    ''' pages gives "pagina 3/5". It must stay in step with the placeholder in Text44__GetValue.
    ''' </summary>
    Function Text44_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As String = "pagina " & ToString(CType(sender, Object), PageNumber, True) & "/" & ToString(CType(sender, Object), TotalPageCount, True)
        Return result
    End Function
    ''' <summary>
    ''' Fixed footer line; the trailing vbNewLine adds an empty line after the text inside the
    ''' component.
    ''' </summary>
    Sub Text45__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "(c) Northwind Systems    www.northwind.example" & vbNewLine
    End Sub
    ''' <summary>
    ''' Column header captions are constant strings; multi-line captions such as Text28 and Text36
    ''' use vbNewLine to break inside a single cell.
    ''' </summary>
    Sub Text3__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Nr.crt"
    End Sub
    Sub Text4__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Denumire articol"
    End Sub
    Sub Text5__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cod"
    End Sub
    Sub Text18__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "U.M."
    End Sub
    Sub Text20__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cantitate"
    End Sub
    Sub Text21__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cantitate"
    End Sub
    Sub Text22__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "INITIALA"
    End Sub
    Sub Text23__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "INTRATA"
    End Sub
    Sub Text25__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cantitate"
    End Sub
    Sub Text26__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "IESITA"
    End Sub
    Sub Text28__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Pret unitar" & vbNewLine & " fara TVA"
    End Sub
    Sub Text29__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cantitate"
    End Sub
    Sub Text30__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "FINALA"
    End Sub
    Sub Text33__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Valoare finala fara TVA"
    End Sub
    Sub Text36__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Pret iesire" & vbNewLine & " cu TVA" & vbNewLine
    End Sub
    Sub Text40__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Valoare"
    End Sub
    Sub Text41__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "initiala"
    End Sub
    Sub Text35__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Valoare finala cu adaos+TVA"
    End Sub
    ''' <summary>
    ''' Prints CANT as it comes from the source. The other quantity columns are computed from
    ''' INTRAT, IESIT, R_I and R_E instead.
    ''' </summary>
    Sub Text6__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stoc.CANT, True)
    End Sub
    ''' <summary>
    ''' Group condition: the value returned for the current row decides the group break, so a new
    ''' group begins whenever DEN_GEST differs from the value of the previous row.
    ''' </summary>
    Sub GroupHeader2__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        e.Value = stoc.DEN_GEST
    End Sub
    ''' <summary>
    ''' When ID_GEST converts to 0, the cell gets red text, a transparent fill, Arial 8 and no
    ''' border, and is then disabled, so it does not print for that group. CDbl throws if ID_GEST is
    ''' a string that is not numeric.
    ''' </summary>
    Private Sub Text14_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If CDbl(stoc.ID_GEST) = 0 Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8, FontStyle.Regular), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub
	
	
    Sub Text14__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "GESTIUNE: "
    End Sub
    Sub Text15__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stoc.DEN_GEST, True)
    End Sub
    ''' <summary>
    ''' Same rule as Text14_Conditions, applied to the cell that shows ID_GEST itself. With ID_GEST
    ''' = 0 both the "GESTIUNE: " label and the id are hidden, while Text15 still prints DEN_GEST
    ''' because it has no condition.
    ''' </summary>
    Private Sub Text34_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If CDbl(stoc.ID_GEST) = 0 Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8, FontStyle.Regular), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub
	
	
    Sub Text34__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stoc.ID_GEST, True)
    End Sub
    ''' <summary>
    ''' Second grouping level keyed on CONT_PROD; Text11 in the header and Text13 in the footer
    ''' print the same value.
    ''' </summary>
    Sub GroupHeader1__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        e.Value = stoc.CONT_PROD
    End Sub
    Sub Text10__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "CONT : "
    End Sub
    Sub Text11__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stoc.CONT_PROD, True)
    End Sub
    ''' <summary>
    ''' Converts ALES to Decimal and keeps a row only when it equals exactly 1, e.g. 1 is kept while
    ''' 0 or 2 is dropped. Dropped rows are not printed by Data1.
    ''' </summary>
    Sub Data1__GetFilter(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiFilterEventArgs)
        e.Value = CDec(StiReport.ChangeType(stoc.ALES, GetType(Decimal), True)) = 1
    End Sub
	
    ''' <summary>
    ''' Sort key for Data1, so rows are ordered by DENUMIRE.
    ''' </summary>
    Function GetData1_Sort1() As System.Object
        GetData1_Sort1 = stoc.DENUMIRE
    End Function
    ''' <summary>
    ''' Colors the cell red when INTRAT - IESIT is negative, e.g. INTRAT 5 and IESIT 8 give -3. Zero
    ''' or positive results keep the default style, and Enabled = True keeps the cell visible either
    ''' way.
    ''' </summary>
    Private Sub Text2_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If stoc.INTRAT - stoc.IESIT < 0 Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8, FontStyle.Regular), StiConditionPermissions.All)
            CType(sender, StiComponent).Enabled = True
        End If
    End Sub
	
	
    ''' <summary>
    ''' Uses the same INTRAT - IESIT expression as Text2_Conditions, so if one changes the other
    ''' must change too, or the coloring no longer matches the printed number.
    ''' </summary>
    Sub Text2__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text2.TextFormat.Format(CheckExcelValue(sender, stoc.INTRAT - stoc.IESIT))
    End Sub
    ''' <summary>
    ''' Line is the running row number of the band, printed with a trailing dot, e.g. "3." for the
    ''' third row.
    ''' </summary>
    Sub Text8__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Line, True) & "."
    End Sub
    Sub Text1__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stoc.DENUMIRE, True)
    End Sub
    Sub Text9__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stoc.ID_PROD, True)
    End Sub
    Sub Text19__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stoc.UM, True)
    End Sub
    ''' <summary>
    ''' R_I and R_E are shown raw, each formatted by its own component's TextFormat.
    ''' </summary>
    Sub Text24__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text24.TextFormat.Format(CheckExcelValue(sender, stoc.R_I))
    End Sub
    Sub Text27__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text27.TextFormat.Format(CheckExcelValue(sender, stoc.R_E))
    End Sub
    ''' <summary>
    ''' Final quantity is INTRAT - IESIT + R_I - R_E, e.g. 10 - 4 + 3 - 2 = 7. The cell turns red
    ''' only when this result falls below zero.
    ''' </summary>
    Private Sub Text31_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If stoc.INTRAT - stoc.IESIT + stoc.R_I - stoc.R_E < 0 Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8, FontStyle.Regular), StiConditionPermissions.All)
            CType(sender, StiComponent).Enabled = True
        End If
    End Sub
	
	
    ''' <summary>
    ''' Same expression as Text31_Conditions. It is also repeated inside Text32, Text42 and the sum
    ''' placeholders of Text48, Text50, Text59 and Text60, so any change has to be made in all of
    ''' them.
    ''' </summary>
    Sub Text31__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text31.TextFormat.Format(CheckExcelValue(sender, stoc.INTRAT - stoc.IESIT + stoc.R_I - stoc.R_E))
    End Sub
    Sub Text39__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text39.TextFormat.Format(CheckExcelValue(sender, stoc.PRET_I))
    End Sub
    ''' <summary>
    ''' PRET_I times the final quantity, rounded to 2 decimals, e.g. 2.333 × 7 = 16.331 gives 16.33.
    ''' Math.Round with no mode rounds exact midpoints to even, so a Decimal 2.125 becomes 2.12.
    ''' </summary>
    Sub Text32__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text32.TextFormat.Format(CheckExcelValue(sender, Math.Round((stoc.PRET_I) * (stoc.INTRAT - stoc.IESIT + stoc.R_I - stoc.R_E), 2)))
    End Sub
    Sub Text37__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text37.TextFormat.Format(CheckExcelValue(sender, stoc.PRET_EAT))
    End Sub
    ''' <summary>
    ''' Multiplies PRET_I by INTRAT - IESIT only, without R_I and R_E, e.g. PRET_I 2.5 with INTRAT
    ''' 10 and IESIT 4 gives 15.00.
    ''' </summary>
    Sub Text49__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text49.TextFormat.Format(CheckExcelValue(sender, Math.Round((stoc.PRET_I) * (stoc.INTRAT - stoc.IESIT), 2)))
    End Sub
    ''' <summary>
    ''' PRET_EAT times the same final quantity as Text31, rounded to 2 decimals.
    ''' </summary>
    Sub Text42__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text42.TextFormat.Format(CheckExcelValue(sender, Math.Round((stoc.PRET_EAT) * (stoc.INTRAT - stoc.IESIT + stoc.R_I - stoc.R_E), 2)))
    End Sub
    Sub Text12__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL cont : "
    End Sub
    Sub Text13__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stoc.CONT_PROD, True)
    End Sub
    ''' <summary>
    ''' Deferred sum over Data1 of the Text32 formula. Each row is rounded before summing, so the
    ''' total equals the sum of the printed row values: rows 16.331 and 1.004 give 16.33 + 1.00 =
    ''' 17.33, while rounding the raw 17.335 would give 17.34.
    ''' </summary>
    Sub Text48__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(Math.Round((stoc.INTRAT-stoc.IESIT+stoc.R_I-stoc.R_E)*(stoc.PRET_I),2)))}"
        e.StoreToPrinted = true
    End Sub
    ''' <summary>
    ''' Resolves the Text48 placeholder by reading the accumulated Text48_Sum value, converting it
    ''' to Decimal and formatting it with Text48's TextFormat through CheckExcelValue.
    ''' </summary>
    Function Text48_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As String = Text48.TextFormat.Format(CheckExcelValue(CType(sender, Object), CDec(StiReport.ChangeType(Text48_Sum.GetValue, GetType(Decimal), True))))
        Return result
    End Function
	''' <summary>
	''' Accumulator behind Text48's placeholder; only Text48_GetValue_End reads it.
	''' </summary>
	Public Text48_Sum As StiSumDecimalFunctionService


    ''' <summary>
    ''' Deferred sum of the Text49 formula, (INTRAT - IESIT) × PRET_I rounded per row, resolved by
    ''' Text51_GetValue_End from Text51_Sum.
    ''' </summary>
    Sub Text51__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(Math.Round((stoc.INTRAT-stoc.IESIT)*(stoc.PRET_I),2)))}"
        e.StoreToPrinted = true
    End Sub
    Function Text51_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As String = Text51.TextFormat.Format(CheckExcelValue(CType(sender, Object), CDec(StiReport.ChangeType(Text51_Sum.GetValue, GetType(Decimal), True))))
        Return result
    End Function
	Public Text51_Sum As StiSumDecimalFunctionService


    ''' <summary>
    ''' Deferred sum of the Text42 formula, PRET_EAT × final quantity rounded per row, resolved by
    ''' Text59_GetValue_End from Text59_Sum.
    ''' </summary>
    Sub Text59__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(Math.Round(stoc.PRET_EAT*(stoc.INTRAT-stoc.IESIT+stoc.R_I-stoc.R_E),2)))}"
        e.StoreToPrinted = true
    End Sub
    Function Text59_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As String = Text59.TextFormat.Format(CheckExcelValue(CType(sender, Object), CDec(StiReport.ChangeType(Text59_Sum.GetValue, GetType(Decimal), True))))
        Return result
    End Function
	Public Text59_Sum As StiSumDecimalFunctionService


    Sub Text16__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL gestiune : "
    End Sub
    Sub Text17__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stoc.DEN_GEST, True)
    End Sub
    ''' <summary>
    ''' Repeats Text48's expression next to the "TOTAL gestiune" label. Its running value is kept in
    ''' Text50_Sum, apart from Text48_Sum.
    ''' </summary>
    Sub Text50__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(Math.Round((stoc.INTRAT-stoc.IESIT+stoc.R_I-stoc.R_E)*(stoc.PRET_I),2)))}"
        e.StoreToPrinted = true
    End Sub
    Function Text50_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As String = Text50.TextFormat.Format(CheckExcelValue(CType(sender, Object), CDec(StiReport.ChangeType(Text50_Sum.GetValue, GetType(Decimal), True))))
        Return result
    End Function
	Public Text50_Sum As StiSumDecimalFunctionService


    ''' <summary>
    ''' Repeats Text51's expression, with its running value kept in Text53_Sum.
    ''' </summary>
    Sub Text53__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(Math.Round((stoc.INTRAT-stoc.IESIT)*(stoc.PRET_I),2)))}"
        e.StoreToPrinted = true
    End Sub
    Function Text53_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As String = Text53.TextFormat.Format(CheckExcelValue(CType(sender, Object), CDec(StiReport.ChangeType(Text53_Sum.GetValue, GetType(Decimal), True))))
        Return result
    End Function
	Public Text53_Sum As StiSumDecimalFunctionService


    ''' <summary>
    ''' Repeats Text59's expression, with its running value kept in Text60_Sum.
    ''' </summary>
    Sub Text60__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(Math.Round(stoc.PRET_EAT*(stoc.INTRAT-stoc.IESIT+stoc.R_I-stoc.R_E),2)))}"
        e.StoreToPrinted = true
    End Sub
	Public Text60_Sum As StiSumDecimalFunctionService

	''' <summary>
	''' Component fields that the handlers use by name, e.g. Text2.TextFormat in Text2__GetValue, so
	''' each handler depends on its matching field being set before rendering.
	''' </summary>
	Public Page1 As StiPage
	Public ReportTitle1 As StiReportTitleBand
	Public Text7 As StiText
	Public Text43 As StiText
	Public Text46 As StiText
	Public Text47 As StiText
	Public PageFooter1 As StiPageFooterBand
	Public Text44 As StiText
	Public Text45 As StiText
	Public PageHeader1 As StiPageHeaderBand
	Public Text3 As StiText
	Public Text4 As StiText
	Public Text5 As StiText
	Public Text18 As StiText
	Public Text20 As StiText
	Public Text21 As StiText
	Public Text22 As StiText
	Public Text23 As StiText
	Public Text25 As StiText
	Public Text26 As StiText
	Public Text28 As StiText
	Public Text29 As StiText
	Public Text30 As StiText
	Public Text33 As StiText
	Public Text36 As StiText
	Public Text40 As StiText
	Public Text41 As StiText
	Public Text35 As StiText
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
	Public StartPointPrimitive8 As StiStartPointPrimitive
	Public EndPointPrimitive8 As StiEndPointPrimitive
	Public StartPointPrimitive10 As StiStartPointPrimitive
	Public StartPointPrimitive9 As StiStartPointPrimitive
	Public EndPointPrimitive9 As StiEndPointPrimitive
	Public EndPointPrimitive10 As StiEndPointPrimitive
	Public StartPointPrimitive1 As StiStartPointPrimitive
	Public StartPointPrimitive11 As StiStartPointPrimitive
	Public EndPointPrimitive11 As StiEndPointPrimitive
	Public StartPointPrimitive13 As StiStartPointPrimitive
	Public EndPointPrimitive13 As StiEndPointPrimitive
	Public StartPointPrimitive12 As StiStartPointPrimitive
	Public EndPointPrimitive12 As StiEndPointPrimitive
	Public Text6 As StiText
	Public GroupHeader2 As StiGroupHeaderBand
	Public Text14 As StiText
	Public Text15 As StiText
	Public Text34 As StiText
	Public GroupHeader1 As StiGroupHeaderBand
	Public Text10 As StiText
	Public Text11 As StiText
	Public Data1 As StiDataBand
	Public Text2 As StiText
	Public Text8 As StiText
	Public Text1 As StiText
	Public Text9 As StiText
	Public Text19 As StiText
	Public Text24 As StiText
	Public Text27 As StiText
	Public Text31 As StiText
	Public Text39 As StiText
	Public Text32 As StiText
	Public Text37 As StiText
	Public Text49 As StiText
	Public Text42 As StiText
	Public GroupFooter1 As StiGroupFooterBand
	Public Text12 As StiText
	Public Text13 As StiText
	Public Text48 As StiText
	Public Text51 As StiText
	Public Text59 As StiText
	Public GroupFooter2 As StiGroupFooterBand
	Public Text16 As StiText
	Public Text17 As StiText
	Public Text50 As StiText
	Public Text53 As StiText
	Public Text60 As StiText
	Public ReportSummary1 As StiReportSummaryBand
	''' <summary>
	''' Summary band texts; Text52, Text58 and Text61 each come with a sum service field of the same
	''' kind as the group footer totals.
	''' </summary>
	Public Text56 As StiText
	Public Text52 As StiText
	Public Text52_Sum As StiSumDecimalFunctionService
	Public Text54 As StiText
	Public Text55 As StiText
	Public Text57 As StiText
	Public Text58 As StiText
	Public Text58_Sum As StiSumDecimalFunctionService
	Public Text61 As StiText
	Public Text61_Sum As StiSumDecimalFunctionService
	Public HorizontalLine1 As StiHorizontalLinePrimitive
	Public HorizontalLine2 As StiHorizontalLinePrimitive
	Public HorizontalLine3 As StiHorizontalLinePrimitive
	Public Rectangle1 As StiRectanglePrimitive
	Public VerticalLine1 As StiVerticalLinePrimitive
	Public VerticalLine2 As StiVerticalLinePrimitive
	Public VerticalLine3 As StiVerticalLinePrimitive
	Public VerticalLine4 As StiVerticalLinePrimitive
	Public VerticalLine5 As StiVerticalLinePrimitive
	Public VerticalLine6 As StiVerticalLinePrimitive
	Public VerticalLine7 As StiVerticalLinePrimitive
	Public VerticalLine8 As StiVerticalLinePrimitive
	Public VerticalLine9 As StiVerticalLinePrimitive
	Public VerticalLinePrimitive1 As StiVerticalLinePrimitive
	Public VerticalLinePrimitive3 As StiVerticalLinePrimitive
	Public VerticalLinePrimitive2 As StiVerticalLinePrimitive
	Public Page1_Watermark As StiWatermark

	''' <summary>
	''' Printer settings held with the report instance.
	''' </summary>
	Public Lista_stoc_PrinterSettings As StiPrinterSettings

	''' <summary>
	''' Typed data source that every data handler reads. Its members give the values of the current
	''' row, so results change as Data1 moves from row to row.
	''' </summary>
	Public stoc As Lista_stoc.stocDataSource

End Class
