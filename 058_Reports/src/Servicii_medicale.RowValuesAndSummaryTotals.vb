' Fills the cells of one data band, row by row, and builds thirteen column totals across its rows.
' Per-row GetValue handlers format tbm.VAL9 to VAL13 through CheckExcelValue and each component's
' TextFormat, and Conditions handlers disable the VAL10 to VAL13 cells whose value is zero. Totals
' follow a fixed order. Data1__BeginRender resets every running sum and blanks its total text.
' Data1__Rendering then adds each row's VAL1 to VAL13 to the matching sum. Data1__EndRender
' finally binds each total component to a delegate that formats the finished sum. Skipping the
' reset would carry sums over from an earlier render of the band.
Imports System
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Events
Imports System.Drawing
Imports System.Windows.Forms
Imports Stimulsoft.Report.Dictionary

Partial Public Class Servicii_medicale
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Row value for VAL9: the raw field goes through CheckExcelValue with the sender, and Text18's
    ''' TextFormat turns the result into the displayed text. No Conditions handler for this cell
    ''' appears here, so a zero is still formatted and shown.
    ''' </summary>
    Public Sub Text18__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text18.TextFormat.Format(CheckExcelValue(sender, tbm.VAL9))
    End Sub

    ''' <summary>
    ''' Runs for each Text20 instance with the current row's tbm.VAL10. When the value is exactly 0,
    ''' it sets red text, a transparent background, Arial 8 and no border, then sets Enabled to
    ''' False, so that row shows no Text20 cell. Any nonzero value, including a negative one, leaves
    ''' the component's design-time style untouched.
    ''' </summary>
    Private Sub Text20_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If (tbm.VAL10 = 0) Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New StiSolidBrush(System.Drawing.Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0F), StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = StiBorderSides.None
            ' Disabling is the step that removes the zero cell from the row. The style changes
            ' above are applied to the same component before it is switched off.
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Text20's row value, built the same way as Text18 but from VAL10. A zero here still reaches
    ''' the Data1 total, because Data1__Rendering adds every row whatever this cell's state.
    ''' </summary>
    Public Sub Text20__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text20.TextFormat.Format(CheckExcelValue(sender, tbm.VAL10))
    End Sub

    ''' <summary>
    ''' Same zero test and styling as Text20_Conditions, applied to VAL11 for the Text26 cell.
    ''' </summary>
    Private Sub Text26_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If (tbm.VAL11 = 0) Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New StiSolidBrush(System.Drawing.Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0F), StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text26__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text26.TextFormat.Format(CheckExcelValue(sender, tbm.VAL11))
    End Sub

    ''' <summary>
    ''' Same zero test and styling as Text20_Conditions, applied to VAL12 for the Text27 cell.
    ''' </summary>
    Private Sub Text27_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If (tbm.VAL12 = 0) Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New StiSolidBrush(System.Drawing.Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0F), StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text27__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text27.TextFormat.Format(CheckExcelValue(sender, tbm.VAL12))
    End Sub

    ''' <summary>
    ''' Same zero test and styling as Text20_Conditions, applied to VAL13 for the Text29 cell.
    ''' </summary>
    Private Sub Text29_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If (tbm.VAL13 = 0) Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New StiSolidBrush(System.Drawing.Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0F), StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text29__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text29.TextFormat.Format(CheckExcelValue(sender, tbm.VAL13))
    End Sub

    ''' <summary>
    ''' While Text58 first renders, its total is not known yet, so it gets placeholder text naming
    ''' the Sum over Data1 of tbm.VAL1. StoreToPrinted is True, so this value is kept with the
    ''' printed component. The real number comes later through Text58_GetValue_End, which
    ''' Data1__EndRender attaches.
    ''' </summary>
    Public Sub Text58__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,tbm.VAL1)}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Produces the final VAL1 total. Text58_Sum.GetValue is converted to Decimal by ChangeType and
    ''' CType, passed through CheckExcelValue, and formatted with Text58's TextFormat. For example,
    ''' rows with VAL1 values 10, 20.5 and 0 accumulate to 30.5, which is then formatted by Text58's
    ''' format. The sum is read here, so its value depends on the Rendering calls made before
    ''' Data1__EndRender.
    ''' </summary>
    Public Function Text58_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim Text58temp As String = Text58.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text58_Sum.GetValue, GetType(System.Decimal), True), Decimal)))
        Return Text58temp
    End Function

    ''' <summary>
    ''' Constant label for the totals row. It has no sum, so it needs no placeholder and no
    ''' end-of-band delegate.
    ''' </summary>
    Public Sub Text31__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL"
    End Sub

    ''' <summary>
    ''' Same placeholder pattern as Text58, for the VAL2 column total.
    ''' </summary>
    Public Sub Text32__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,tbm.VAL2)}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Same conversion and formatting as Text58_GetValue_End, reading Text32_Sum, which holds the
    ''' VAL2 total.
    ''' </summary>
    Public Function Text32_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim Text32temp As String = Text32.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text32_Sum.GetValue, GetType(System.Decimal), True), Decimal)))
        Return Text32temp
    End Function

    ''' <summary>
    ''' The placeholder handlers from here to Text45 repeat the Text58 pattern for VAL3 to VAL13.
    ''' Each component's number is paired with its VAL field only through the CalcItem calls in
    ''' Data1__Rendering.
    ''' </summary>
    Public Sub Text34__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,tbm.VAL3)}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Reads Text34_Sum, which accumulates VAL3. Every *_GetValue_End function has this same shape
    ''' and differs only in the component and sum it uses.
    ''' </summary>
    Public Function Text34_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim Text34temp As String = Text34.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text34_Sum.GetValue, GetType(System.Decimal), True), Decimal)))
        Return Text34temp
    End Function

    Public Sub Text35__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,tbm.VAL4)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text35_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim Text35temp As String = Text35.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text35_Sum.GetValue, GetType(System.Decimal), True), Decimal)))
        Return Text35temp
    End Function

    Public Sub Text36__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,tbm.VAL5)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text36_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim Text36temp As String = Text36.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text36_Sum.GetValue, GetType(System.Decimal), True), Decimal)))
        Return Text36temp
    End Function

    Public Sub Text37__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,tbm.VAL6)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text37_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim Text37temp As String = Text37.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text37_Sum.GetValue, GetType(System.Decimal), True), Decimal)))
        Return Text37temp
    End Function

    Public Sub Text38__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,tbm.VAL7)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text38_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim Text38temp As String = Text38.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text38_Sum.GetValue, GetType(System.Decimal), True), Decimal)))
        Return Text38temp
    End Function

    Public Sub Text39__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,tbm.VAL8)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text39_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim Text39temp As String = Text39.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text39_Sum.GetValue, GetType(System.Decimal), True), Decimal)))
        Return Text39temp
    End Function

    Public Sub Text40__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,tbm.VAL9)}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Text40 totals VAL9, the same field that Text18 shows on each row.
    ''' </summary>
    Public Function Text40_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim Text40temp As String = Text40.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text40_Sum.GetValue, GetType(System.Decimal), True), Decimal)))
        Return Text40temp
    End Function

    Public Sub Text41__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,tbm.VAL10)}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Text41 totals VAL10. Rows where Text20 was disabled for a zero add 0 here, so the total
    ''' matches the sum of all rows.
    ''' </summary>
    Public Function Text41_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim Text41temp As String = Text41.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text41_Sum.GetValue, GetType(System.Decimal), True), Decimal)))
        Return Text41temp
    End Function

    Public Sub Text42__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,tbm.VAL11)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text42_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim Text42temp As String = Text42.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text42_Sum.GetValue, GetType(System.Decimal), True), Decimal)))
        Return Text42temp
    End Function

    Public Sub Text43__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,tbm.VAL12)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text43_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim Text43temp As String = Text43.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text43_Sum.GetValue, GetType(System.Decimal), True), Decimal)))
        Return Text43temp
    End Function

    Public Sub Text45__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,tbm.VAL13)}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Text45 totals VAL13. Component numbers skip 44, so Text45 is the thirteenth sum and pairs
    ''' with VAL13, not VAL14.
    ''' </summary>
    Public Function Text45_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim Text45temp As String = Text45.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text45_Sum.GetValue, GetType(System.Decimal), True), Decimal)))
        Return Text45temp
    End Function

    ''' <summary>
    ''' Runs before the band's first row. Each Init resets its running sum so totals start from zero
    ''' on every render of Data1. Setting TextValue to an empty string clears any total text left
    ''' from an earlier pass. Each Init must come before the matching CalcItem calls in
    ''' Data1__Rendering.
    ''' </summary>
    Public Sub Data1__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text58_Sum.Init()
        CType(Text58, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text32_Sum.Init()
        CType(Text32, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text34_Sum.Init()
        CType(Text34, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text35_Sum.Init()
        CType(Text35, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text36_Sum.Init()
        CType(Text36, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text37_Sum.Init()
        CType(Text37, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text38_Sum.Init()
        CType(Text38, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text39_Sum.Init()
        CType(Text39, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text40_Sum.Init()
        CType(Text40, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text41_Sum.Init()
        CType(Text41, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text42_Sum.Init()
        CType(Text42, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text43_Sum.Init()
        CType(Text43, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text45_Sum.Init()
        CType(Text45, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
    End Sub

    ''' <summary>
    ''' Runs after the band's last row. Each SetText replaces the component's text with a
    ''' StiGetValue delegate that points at its *_GetValue_End function, so the text is built from
    ''' the completed sum and not from the placeholder set during the first render. If a component
    ''' is added without a line here, it keeps its placeholder text.
    ''' </summary>
    Public Sub Data1__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        CType(Text58, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text58_GetValue_End))
        CType(Text32, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text32_GetValue_End))
        CType(Text34, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text34_GetValue_End))
        CType(Text35, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text35_GetValue_End))
        CType(Text36, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text36_GetValue_End))
        CType(Text37, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text37_GetValue_End))
        CType(Text38, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text38_GetValue_End))
        CType(Text39, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text39_GetValue_End))
        CType(Text40, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text40_GetValue_End))
        CType(Text41, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text41_GetValue_End))
        CType(Text42, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text42_GetValue_End))
        CType(Text43, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text43_GetValue_End))
        CType(Text45, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text45_GetValue_End))
    End Sub

    ''' <summary>
    ''' Called once per Data1 row and adds the current row's fields to the running sums: Text58 gets
    ''' VAL1, Text32 gets VAL2, Text34 to Text43 get VAL3 to VAL12, and Text45 gets VAL13. For
    ''' example, two rows with VAL2 values 5 and 7 leave Text32_Sum at 12 when Data1__EndRender
    ''' runs. Reordering these lines has no effect, but changing a pairing moves a total under a
    ''' different component.
    ''' </summary>
    Public Sub Data1__Rendering(ByVal sender As Object, ByVal e As System.EventArgs)
        Text58_Sum.CalcItem(tbm.VAL1)
        Text32_Sum.CalcItem(tbm.VAL2)
        Text34_Sum.CalcItem(tbm.VAL3)
        Text35_Sum.CalcItem(tbm.VAL4)
        Text36_Sum.CalcItem(tbm.VAL5)
        Text37_Sum.CalcItem(tbm.VAL6)
        Text38_Sum.CalcItem(tbm.VAL7)
        Text39_Sum.CalcItem(tbm.VAL8)
        Text40_Sum.CalcItem(tbm.VAL9)
        Text41_Sum.CalcItem(tbm.VAL10)
        Text42_Sum.CalcItem(tbm.VAL11)
        Text43_Sum.CalcItem(tbm.VAL12)
        Text45_Sum.CalcItem(tbm.VAL13)
    End Sub

    ''' <summary>
    ''' Same deferred binding as Data1__EndRender, applied to Text44 and run when the component this
    ''' event belongs to finishes rendering. Text44's text then comes from Text44_GetValue_End at
    ''' that point.
    ''' </summary>
    Public Sub Servicii_medicaleWordsToEnd__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        CType(Text44, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text44_GetValue_End))
    End Sub
End Class
