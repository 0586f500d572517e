' Supplies the per-row extra cells and the group-total cells of a Stimulsoft report class. Value
' handlers turn fields of the stat data source into display text, and condition handlers switch a
' cell off when the field it shows is zero or empty. Total cells work in two steps. Each
' TextNN__GetValue puts a marker wrapping a Sum over Data1 into the cell and sets StoreToPrinted
' so the engine keeps it; the matching TextNN_GetValue_End then reads TextNN_Sum, converts it to
' Decimal and formats it with that cell's TextFormat. The group footer is disabled as a whole when
' noGrpUnit is 1.
Imports System.Runtime
Imports Stimulsoft.Base
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dictionary
Imports Stimulsoft.Report.Components
Imports System.Drawing
Imports System
Imports Stimulsoft.Report.Events

Partial Public Class Lista_stat
    Inherits Stimulsoft.Report.StiReport
    ''' <summary>
    ''' Shows P_SPOR_2 as a percentage by appending a literal "%" to the text from the report's
    ''' ToString helper. Because the sign is added as text and not by a percent number format, the
    ''' value is not multiplied by 100: if the helper returns "12.5", the cell shows "12.5%".
    ''' </summary>
    Public Sub Text175__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stat.P_SPOR_2, True) & "%"
    End Sub
    ''' <summary>
    ''' Hides the P_SPOR_3 cell when that field is exactly 0. It resets the styling to red text,
    ''' transparent fill, Arial 8 and no borders, then disables the component, so the zero
    ''' percentage is not rendered. Any non-zero value, negative ones included, leaves the cell as
    ''' designed.
    ''' </summary>
    Private Sub Text176_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If stat.P_SPOR_3 = 0 Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Pairs with Text176_Conditions above. When P_SPOR_3 is 0 the cell is disabled whatever this
    ''' text is. When it is 40, the cell shows the helper's text for 40 followed by "%".
    ''' </summary>
    Public Sub Text176__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stat.P_SPOR_3, True) & "%"
    End Sub
    ''' <summary>
    ''' Same rule as Text176, keyed on P_SPOR_4. A cell's condition and its value handler must read
    ''' the same field; otherwise a zero in one column would hide another column's number.
    ''' </summary>
    Private Sub Text177_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If stat.P_SPOR_4 = 0 Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Value side of the P_SPOR_4 pair: helper text plus a trailing percent sign, as in Text175 and
    ''' Text176.
    ''' </summary>
    Public Sub Text177__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stat.P_SPOR_4, True) & "%"
    End Sub
    ''' <summary>
    ''' Adds Z_CASAT and Z_DECES before the Excel check and the formatting, so the cell shows one
    ''' combined figure. With 3 and 2, the formatted value is 5, and neither part appears on its
    ''' own.
    ''' </summary>
    Public Sub Text180__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text180.TextFormat.Format(CheckExcelValue(sender, stat.Z_CASAT + stat.Z_DECES))
    End Sub
    ''' <summary>
    ''' INDHRANA goes through CheckExcelValue with the sender first, and only then through Text183's
    ''' own TextFormat. The format set on the component therefore decides decimals and separators.
    ''' </summary>
    Public Sub Text183__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text183.TextFormat.Format(CheckExcelValue(sender, stat.INDHRANA))
    End Sub
    ''' <summary>
    ''' Hides the INF1 cell when the field equals the empty string. In Visual Basic, comparing a
    ''' String with "" is also true when the string is Nothing, so a missing value is hidden the
    ''' same way. Whitespace-only text does not equal "" and stays visible.
    ''' </summary>
    Private Sub Text187_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If stat.INF1 = "" Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Plain text with no suffix, unlike the P_SPOR cells. If INF1 is empty, the condition above
    ''' has already disabled this component.
    ''' </summary>
    Public Sub Text187__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stat.INF1, True)
    End Sub
    ''' <summary>
    ''' The field order crosses here: Text188 is tied to INF4, Text189 to INF3 and Text190 to INF2.
    ''' Each condition checks the same field its value handler prints, so keep these pairs matched
    ''' when moving fields between cells.
    ''' </summary>
    Private Sub Text188_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If stat.INF4 = "" Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Prints INF4, the same field Text188_Conditions tests for emptiness.
    ''' </summary>
    Public Sub Text188__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stat.INF4, True)
    End Sub
    ''' <summary>
    ''' Empty INF3 disables this cell with the same styling reset as the other INF cells.
    ''' </summary>
    Private Sub Text189_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If stat.INF3 = "" Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Prints INF3; the text is left unformatted apart from the ToString helper.
    ''' </summary>
    Public Sub Text189__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stat.INF3, True)
    End Sub
    ''' <summary>
    ''' Last of the INF conditions: an empty INF2 turns Text190 off.
    ''' </summary>
    Private Sub Text190_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If stat.INF2 = "" Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Prints INF2, matching the field checked in Text190_Conditions.
    ''' </summary>
    Public Sub Text190__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stat.INF2, True)
    End Sub
    ''' <summary>
    ''' SNEIMP follows the same path as Text183: one stat field, passed through CheckExcelValue,
    ''' then formatted by this cell's own TextFormat.
    ''' </summary>
    Public Sub Text40__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text40.TextFormat.Format(CheckExcelValue(sender, stat.SNEIMP))
    End Sub
    ''' <summary>
    ''' AJUTOR_DECES is shown as a single field, unlike Text180, which adds Z_DECES to Z_CASAT.
    ''' </summary>
    Public Sub Text171__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text171.TextFormat.Format(CheckExcelValue(sender, stat.AJUTOR_DECES))
    End Sub
    ''' <summary>
    ''' NORMA_ZI goes through the same Excel check and component format as the other single-field
    ''' cells.
    ''' </summary>
    Public Sub Text182__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text182.TextFormat.Format(CheckExcelValue(sender, stat.NORMA_ZI))
    End Sub

    ''' <summary>
    ''' Switches the whole group footer off when noGrpUnit equals 1. Unlike the text-cell
    ''' conditions, it changes only fill, border and Enabled, not text colour or font. Once the
    ''' footer is disabled, nothing placed on it is rendered.
    ''' </summary>
    Private Sub GroupFooter1_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If noGrpUnit = 1 Then
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Fixed label for the totals row; it has no data dependency and no end-phase function.
    ''' </summary>
    Public Sub Text89__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Total"
    End Sub
    ''' <summary>
    ''' Total cells run in two phases. Here the cell gets a marker wrapping the Sum expression.
    ''' StoreToPrinted asks Stimulsoft to keep this placeholder on the rendered component instead of
    ''' a final number, because the sum over Data1 is only complete after the rows it covers have
    ''' been processed.
    ''' </summary>
    Public Sub Text91__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{" + "Sum(Data1,stat.SUM_REALIZ)" + "}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Second phase for Text91. It reads the value of Text91_Sum and converts it with
    ''' StiReport.ChangeType and CDec, so the total reaches the formatter as a Decimal whatever
    ''' numeric type the sum produced. It then applies the Excel check and Text91's TextFormat. The
    ''' returned string is the text the cell finally shows.
    ''' </summary>
    Public Function Text91_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim totalValue As Decimal = CDec(StiReport.ChangeType(Text91_Sum.GetValue(), GetType(Decimal), True))
        Text91_GetValue_End = Text91.TextFormat.Format(CheckExcelValue(sender, totalValue))
    End Function
    ''' <summary>
    ''' Same two-phase pattern for S_SPOR_1. Each TextNN__GetValue here pairs with a
    ''' TextNN_GetValue_End that reads TextNN_Sum. The field inside the Sum string is plain text
    ''' that the compiler never checks, so a misspelt field name only shows up when the report runs.
    ''' </summary>
    Public Sub Text92__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{" + "Sum(Data1,stat.S_SPOR_1)" + "}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text92_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim totalValue As Decimal = CDec(StiReport.ChangeType(Text92_Sum.GetValue(), GetType(Decimal), True))
        Text92_GetValue_End = Text92.TextFormat.Format(CheckExcelValue(sender, totalValue))
    End Function
    ''' <summary>
    ''' Sum of S_SPOR_2 over Data1, kept as a placeholder until Text93_GetValue_End formats it.
    ''' </summary>
    Public Sub Text93__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{" + "Sum(Data1,stat.S_SPOR_2)" + "}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text93_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim totalValue As Decimal = CDec(StiReport.ChangeType(Text93_Sum.GetValue(), GetType(Decimal), True))
        Text93_GetValue_End = Text93.TextFormat.Format(CheckExcelValue(sender, totalValue))
    End Function
    ''' <summary>
    ''' Sum of S_SPOR_3, following the same marker-and-store sequence as Text92 and Text93.
    ''' </summary>
    Public Sub Text94__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{" + "Sum(Data1,stat.S_SPOR_3)" + "}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text94_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim totalValue As Decimal = CDec(StiReport.ChangeType(Text94_Sum.GetValue(), GetType(Decimal), True))
        Text94_GetValue_End = Text94.TextFormat.Format(CheckExcelValue(sender, totalValue))
    End Function
    ''' <summary>
    ''' Not a total, although it sits among them: it prints DEN_SUBUNIT of the current stat row
    ''' through the ToString helper, with no Excel check or TextFormat.
    ''' </summary>
    Public Sub Text99__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stat.DEN_SUBUNIT, True)
    End Sub
    ''' <summary>
    ''' Example of the two phases: two rows with S_SPOR_4 of 100 and 250 leave 350 in Text100_Sum,
    ''' which Text100_GetValue_End converts to Decimal and formats.
    ''' </summary>
    Public Sub Text100__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{" + "Sum(Data1,stat.S_SPOR_4)" + "}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text100_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim totalValue As Decimal = CDec(StiReport.ChangeType(Text100_Sum.GetValue(), GetType(Decimal), True))
        Text100_GetValue_End = Text100.TextFormat.Format(CheckExcelValue(sender, totalValue))
    End Function
    ''' <summary>
    ''' First of three S_ORESUP totals; each column has its own Sum placeholder and its own
    ''' end-phase function.
    ''' </summary>
    Public Sub Text101__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{" + "Sum(Data1,stat.S_ORESUP_100)" + "}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text101_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim totalValue As Decimal = CDec(StiReport.ChangeType(Text101_Sum.GetValue(), GetType(Decimal), True))
        Text101_GetValue_End = Text101.TextFormat.Format(CheckExcelValue(sender, totalValue))
    End Function
    ''' <summary>
    ''' Sum of S_ORESUP_75, finished by Text102_GetValue_End.
    ''' </summary>
    Public Sub Text102__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{" + "Sum(Data1,stat.S_ORESUP_75)" + "}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text102_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim totalValue As Decimal = CDec(StiReport.ChangeType(Text102_Sum.GetValue(), GetType(Decimal), True))
        Text102_GetValue_End = Text102.TextFormat.Format(CheckExcelValue(sender, totalValue))
    End Function
    ''' <summary>
    ''' Sum of S_ORESUP_ALT, finished by Text106_GetValue_End.
    ''' </summary>
    Public Sub Text106__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{" + "Sum(Data1,stat.S_ORESUP_ALT)" + "}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text106_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim totalValue As Decimal = CDec(StiReport.ChangeType(Text106_Sum.GetValue(), GetType(Decimal), True))
        Text106_GetValue_End = Text106.TextFormat.Format(CheckExcelValue(sender, totalValue))
    End Function
    ''' <summary>
    ''' Sum of SUMA_VECHIME over Data1.
    ''' </summary>
    Public Sub Text107__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{" + "Sum(Data1,stat.SUMA_VECHIME)" + "}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Reads Text107_Sum only, so a change to the Sum field in the handler above is the only place
    ''' the column's source is set.
    ''' </summary>
    Public Function Text107_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim totalValue As Decimal = CDec(StiReport.ChangeType(Text107_Sum.GetValue(), GetType(Decimal), True))
        Text107_GetValue_End = Text107.TextFormat.Format(CheckExcelValue(sender, totalValue))
    End Function
    ''' <summary>
    ''' Sum of S_ADAOS_BR.
    ''' </summary>
    Public Sub Text108__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{" + "Sum(Data1,stat.S_ADAOS_BR)" + "}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text108_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim totalValue As Decimal = CDec(StiReport.ChangeType(Text108_Sum.GetValue(), GetType(Decimal), True))
        Text108_GetValue_End = Text108.TextFormat.Format(CheckExcelValue(sender, totalValue))
    End Function
    ''' <summary>
    ''' The expression adds two fields per row before summing. Rows with S_CM_U and S_CM_A of 10 and
    ''' 5, then 3 and 2, give 15 + 5 = 20, the same as summing each column and adding the results.
    ''' </summary>
    Public Sub Text109__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{" + "Sum(Data1,stat.S_CM_U+stat.S_CM_A)" + "}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Formats the combined S_CM_U plus S_CM_A total as one Decimal amount.
    ''' </summary>
    Public Function Text109_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim totalValue As Decimal = CDec(StiReport.ChangeType(Text109_Sum.GetValue(), GetType(Decimal), True))
        Text109_GetValue_End = Text109.TextFormat.Format(CheckExcelValue(sender, totalValue))
    End Function
    ''' <summary>
    ''' Sum of BRUT_CO, kept apart from the BRUT total in Text114.
    ''' </summary>
    Public Sub Text111__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{" + "Sum(Data1,stat.BRUT_CO)" + "}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text111_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim totalValue As Decimal = CDec(StiReport.ChangeType(Text111_Sum.GetValue(), GetType(Decimal), True))
        Text111_GetValue_End = Text111.TextFormat.Format(CheckExcelValue(sender, totalValue))
    End Function
    ''' <summary>
    ''' Sum of PRIMA.
    ''' </summary>
    Public Sub Text112__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{" + "Sum(Data1,stat.PRIMA)" + "}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text112_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim totalValue As Decimal = CDec(StiReport.ChangeType(Text112_Sum.GetValue(), GetType(Decimal), True))
        Text112_GetValue_End = Text112.TextFormat.Format(CheckExcelValue(sender, totalValue))
    End Function
    ''' <summary>
    ''' Sum of SUMA_ACORD.
    ''' </summary>
    Public Sub Text113__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{" + "Sum(Data1,stat.SUMA_ACORD)" + "}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text113_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim totalValue As Decimal = CDec(StiReport.ChangeType(Text113_Sum.GetValue(), GetType(Decimal), True))
        Text113_GetValue_End = Text113.TextFormat.Format(CheckExcelValue(sender, totalValue))
    End Function
    ''' <summary>
    ''' Sum of BRUT; its end-phase function uses Text114's own TextFormat, so each total can use a
    ''' different number format.
    ''' </summary>
    Public Sub Text114__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{" + "Sum(Data1,stat.BRUT)" + "}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text114_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim totalValue As Decimal = CDec(StiReport.ChangeType(Text114_Sum.GetValue(), GetType(Decimal), True))
        Text114_GetValue_End = Text114.TextFormat.Format(CheckExcelValue(sender, totalValue))
    End Function
    ''' <summary>
    ''' Like Text109, this adds SOMAJ and CCANG inside the Sum. With 4 and 6 on one row and 1 and 0
    ''' on another, the total is 11.
    ''' </summary>
    Public Sub Text115__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{" + "Sum(Data1,stat.SOMAJ+stat.CCANG)" + "}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text115_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim totalValue As Decimal = CDec(StiReport.ChangeType(Text115_Sum.GetValue(), GetType(Decimal), True))
        Text115_GetValue_End = Text115.TextFormat.Format(CheckExcelValue(sender, totalValue))
    End Function
    ''' <summary>
    ''' Sum of PENSIE.
    ''' </summary>
    Public Sub Text116__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{" + "Sum(Data1,stat.PENSIE)" + "}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text116_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim totalValue As Decimal = CDec(StiReport.ChangeType(Text116_Sum.GetValue(), GetType(Decimal), True))
        Text116_GetValue_End = Text116.TextFormat.Format(CheckExcelValue(sender, totalValue))
    End Function
    ''' <summary>
    ''' Sum of SANATATE.
    ''' </summary>
    Public Sub Text117__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{" + "Sum(Data1,stat.SANATATE)" + "}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text117_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim totalValue As Decimal = CDec(StiReport.ChangeType(Text117_Sum.GetValue(), GetType(Decimal), True))
        Text117_GetValue_End = Text117.TextFormat.Format(CheckExcelValue(sender, totalValue))
    End Function
    ''' <summary>
    ''' Sum of VENIT_NET.
    ''' </summary>
    Public Sub Text118__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{" + "Sum(Data1,stat.VENIT_NET)" + "}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text118_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim totalValue As Decimal = CDec(StiReport.ChangeType(Text118_Sum.GetValue(), GetType(Decimal), True))
        Text118_GetValue_End = Text118.TextFormat.Format(CheckExcelValue(sender, totalValue))
    End Function
    ''' <summary>
    ''' Sum of DEDUCERI.
    ''' </summary>
    Public Sub Text119__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{" + "Sum(Data1,stat.DEDUCERI)" + "}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text119_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim totalValue As Decimal = CDec(StiReport.ChangeType(Text119_Sum.GetValue(), GetType(Decimal), True))
        Text119_GetValue_End = Text119.TextFormat.Format(CheckExcelValue(sender, totalValue))
    End Function
    ''' <summary>
    ''' Sum of ALTE_SUME_IMPOZ.
    ''' </summary>
    Public Sub Text120__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{" + "Sum(Data1,stat.ALTE_SUME_IMPOZ)" + "}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text120_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim totalValue As Decimal = CDec(StiReport.ChangeType(Text120_Sum.GetValue(), GetType(Decimal), True))
        Text120_GetValue_End = Text120.TextFormat.Format(CheckExcelValue(sender, totalValue))
    End Function
    ''' <summary>
    ''' Sum of VENIT_IMPOZABIL, finished by Text121_GetValue_End.
    ''' </summary>
    Public Sub Text121__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{" + "Sum(Data1,stat.VENIT_IMPOZABIL)" + "}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text121_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim totalValue As Decimal = CDec(StiReport.ChangeType(Text121_Sum.GetValue(), GetType(Decimal), True))
        Text121_GetValue_End = Text121.TextFormat.Format(CheckExcelValue(sender, totalValue))
    End Function
    ''' <summary>
    ''' Sum of IMPOZIT.
    ''' </summary>
    Public Sub Text122__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{" + "Sum(Data1,stat.IMPOZIT)" + "}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text122_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim totalValue As Decimal = CDec(StiReport.ChangeType(Text122_Sum.GetValue(), GetType(Decimal), True))
        Text122_GetValue_End = Text122.TextFormat.Format(CheckExcelValue(sender, totalValue))
    End Function
    ''' <summary>
    ''' Sum of AVANS.
    ''' </summary>
    Public Sub Text123__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{" + "Sum(Data1,stat.AVANS)" + "}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text123_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim totalValue As Decimal = CDec(StiReport.ChangeType(Text123_Sum.GetValue(), GetType(Decimal), True))
        Text123_GetValue_End = Text123.TextFormat.Format(CheckExcelValue(sender, totalValue))
    End Function
    ''' <summary>
    ''' Sum of DEBIT.
    ''' </summary>
    Public Sub Text124__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{" + "Sum(Data1,stat.DEBIT)" + "}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text124_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim totalValue As Decimal = CDec(StiReport.ChangeType(Text124_Sum.GetValue(), GetType(Decimal), True))
        Text124_GetValue_End = Text124.TextFormat.Format(CheckExcelValue(sender, totalValue))
    End Function
    ''' <summary>
    ''' Stores the placeholder for the sum of ALTE_RETINERI over Data1. As with the cells above,
    ''' this handler never produces the final number itself; it only marks the cell for the end
    ''' phase.
    ''' </summary>
    Public Sub Text125__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{" + "Sum(Data1,stat.ALTE_RETINERI)" + "}"
        e.StoreToPrinted = True
    End Sub
End Class
