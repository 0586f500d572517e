' Builds the cell texts of a Stimulsoft balance listing from the current wtbl row's debit (DB_I,
' DB_R) and credit (CR_I, CR_R) amounts: row values, class and general totals, and signature
' lines. Totals use two sets of eight running sums. One set is reset at each GroupHeader1 begin
' render and the other when Data1 begins rendering. Data1__Rendering feeds every sum once per row.
' Each total cell first prints a placeholder expression with StoreToPrinted set, and the owning
' band's EndRender then binds a delegate that formats the finished sum, so the order (begin
' render, per-row rendering, end render) must hold.
Partial Public Class Lista_Balanata
    Inherits Stimulsoft.Report.StiReport
    ''' <summary>
    ''' Condition handler for Text32: rows with TOT = 1 get bold 8-point Arial, black text and a
    ''' transparent background, and the component is enabled. When the test fails nothing is
    ''' touched, so other rows keep the designed style.
    ''' </summary>
    Private Sub Text32_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If (wtbl.TOT = 1) Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            ' The permission flags let ApplyFont set the family, size, every style bit and both
            ' colours, so the bold font fully replaces the designed one rather than only switching
            ' bold on.
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0F, System.Drawing.FontStyle.Bold), Stimulsoft.Report.Components.StiConditionPermissions.Font Or Stimulsoft.Report.Components.StiConditionPermissions.FontSize Or Stimulsoft.Report.Components.StiConditionPermissions.FontStyleBold Or Stimulsoft.Report.Components.StiConditionPermissions.FontStyleItalic Or Stimulsoft.Report.Components.StiConditionPermissions.FontStyleUnderline Or Stimulsoft.Report.Components.StiConditionPermissions.FontStyleStrikeout Or Stimulsoft.Report.Components.StiConditionPermissions.TextColor Or Stimulsoft.Report.Components.StiConditionPermissions.BackColor)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = True
        End If
    End Sub
#Region "Text32"
    ''' <summary>
    ''' Shows the row's credit excess: credits (CR_I + CR_R) minus debits (DB_I + DB_R), or 0 when
    ''' debits are equal or larger. Example: CR_I 100, CR_R 50, DB_I 30, DB_R 20 gives 150 − 50 =
    ''' 100. With credits and debits swapped, the cell shows 0. The value passes through
    ''' CheckExcelValue and then Text32's TextFormat.
    ''' </summary>
    Public Sub Text32__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text32.TextFormat.Format(CheckExcelValue(sender, IIf(Decimal.Subtract(Decimal.Add(wtbl.CR_I, wtbl.CR_R), Decimal.Add(wtbl.DB_I, wtbl.DB_R)) > 0, Decimal.Subtract(Decimal.Add(wtbl.CR_I, wtbl.CR_R), Decimal.Add(wtbl.DB_I, wtbl.DB_R)), 0D)))
    End Sub
#End Region
#Region "Text21"
    ''' <summary>
    ''' Class subtotal label built from only the first character of CONT, so a CONT of "4111" yields
    ''' "Total clasa 4".
    ''' </summary>
    Public Sub Text21__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Total clasa " + ToString(sender, wtbl.CONT.Substring(0, 1), True)
    End Sub
#End Region
#Region "Text36"
    ''' <summary>
    ''' At render time the cell holds only this expression text. StoreToPrinted keeps the printed
    ''' copy so that GroupHeader1__EndRender can later replace its text through Text36_GetValue_End,
    ''' after Text36_Sum has received the group's rows. The expression mirrors the
    ''' Text36_Sum.CalcItem call in Data1__Rendering, so edit both together.
    ''' </summary>
    Public Sub Text36__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,IIF(wtbl.TOT=0,wtbl.CR_I,0))}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Reads Text36_Sum, converts it to Decimal with ChangeType, passes it through CheckExcelValue
    ''' and formats it with Text36's TextFormat. Every *_GetValue_End function in this class follows
    ''' the same steps; only the sum and the cell differ.
    ''' </summary>
    Public Function Text36_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As String
        result = Text36.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text36_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return result
    End Function
#End Region
#Region "Text37"
    ''' <summary>
    ''' Same deferred-total pattern as Text36, applied to DB_R and reset per group.
    ''' </summary>
    Public Sub Text37__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,IIF(wtbl.TOT=0,wtbl.DB_R,0))}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text37_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As String
        result = Text37.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text37_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return result
    End Function
#End Region
#Region "Text38"
    Public Sub Text38__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,IIF(wtbl.TOT=0,wtbl.CR_R,0))}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text38_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As String
        result = Text38.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text38_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return result
    End Function
#End Region
#Region "Text39"
    Public Sub Text39__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Group total of combined debits: a row with DB_I 30 and DB_R 20 adds 50, and a row with
        ' TOT other than 0 adds nothing.
        e.Value = "#%#{Sum(Data1,IIF(wtbl.TOT=0,wtbl.DB_I+wtbl.DB_R,0))}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text39_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As String
        result = Text39.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text39_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return result
    End Function
#End Region
#Region "Text40"
    Public Sub Text40__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,IIF(wtbl.TOT=0,wtbl.CR_I+wtbl.CR_R,0))}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text40_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As String
        result = Text40.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text40_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return result
    End Function
#End Region
#Region "Text49"
    Public Sub Text49__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Sums each row's own credit excess, clipped at zero, rather than the excess of the summed
        ' columns. Example: row A has credits 150 and debits 50, so it adds 100. Row B has credits
        ' 10 and debits 50, so it adds 0. The total is 100, not the net 60.
        e.Value = "#%#{Sum(Data1,IIF(wtbl.TOT=0,iif((wtbl.CR_I+wtbl.CR_R)-(wtbl.DB_I+wtbl.DB_R)>0,(wtbl.CR_I+wtbl.CR_R)-(wtbl.DB_I+wtbl.DB_R),0),0))}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text49_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As String
        result = Text49.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text49_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return result
    End Function
#End Region
#Region "Text48"
    Public Sub Text48__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Mirror of Text49 for debit excess. In the same example, row A adds 0 and row B adds 40,
        ' so this total is 40.
        e.Value = "#%#{Sum(Data1,IIF(wtbl.TOT=0,iif((wtbl.DB_I+wtbl.DB_R)-(wtbl.CR_I+wtbl.CR_R)>0,(wtbl.DB_I+wtbl.DB_R)-(wtbl.CR_I+wtbl.CR_R),0),0))}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text48_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As String
        result = Text48.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text48_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return result
    End Function
#End Region
#Region "Text35"
    ''' <summary>
    ''' Group-level DB_I total, reset together with the other GroupHeader1 sums.
    ''' </summary>
    Public Sub Text35__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,IIF(wtbl.TOT=0,wtbl.DB_I,0))}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text35_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As String
        result = Text35.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text35_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return result
    End Function
#End Region
#Region "Text33"
    Public Sub Text33__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Total general"
    End Sub
#End Region
#Region "Text34"
    ''' <summary>
    ''' Same expression as Text35, but bound to Text34_Sum. That sum is reset only when Data1 begins
    ''' rendering, so it spans all groups rather than one.
    ''' </summary>
    Public Sub Text34__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,IIF(wtbl.TOT=0,wtbl.DB_I,0))}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text34_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As String
        result = Text34.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text34_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return result
    End Function
#End Region
#Region "Text41"
    Public Sub Text41__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,IIF(wtbl.TOT=0,wtbl.CR_I,0))}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text41_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As String
        result = Text41.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text41_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return result
    End Function
#End Region
#Region "Text42"
    Public Sub Text42__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,IIF(wtbl.TOT=0,wtbl.DB_R,0))}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text42_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As String
        result = Text42.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text42_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return result
    End Function
#End Region
#Region "Text43"
    Public Sub Text43__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,IIF(wtbl.TOT=0,wtbl.CR_R,0))}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text43_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As String
        result = Text43.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text43_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return result
    End Function
#End Region
#Region "Text44"
    Public Sub Text44__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,IIF(wtbl.TOT=0,wtbl.DB_I+wtbl.DB_R,0))}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text44_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As String
        result = Text44.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text44_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return result
    End Function
#End Region
#Region "Text45"
    Public Sub Text45__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,IIF(wtbl.TOT=0,wtbl.CR_I+wtbl.CR_R,0))}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text45_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As String
        result = Text45.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text45_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return result
    End Function
#End Region
#Region "Text154"
    ''' <summary>
    ''' Prints wSemnat1 as text through ToString. Text155 and Text54 do the same for wSemnat2 and
    ''' wSemnat3.
    ''' </summary>
    Public Sub Text154__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wSemnat1, True)
    End Sub
#End Region
#Region "Text155"
    Public Sub Text155__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wSemnat2, True)
    End Sub
#End Region
#Region "Text54"
    Public Sub Text54__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wSemnat3, True)
    End Sub
#End Region
#Region "Text53"
    Public Sub Text53__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,IIF(wtbl.TOT=0,iif((wtbl.CR_I+wtbl.CR_R)-(wtbl.DB_I+wtbl.DB_R)>0,(wtbl.CR_I+wtbl.CR_R)-(wtbl.DB_I+wtbl.DB_R),0),0))}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text53_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As String
        result = Text53.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text53_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return result
    End Function
#End Region
#Region "Text52"
    Public Sub Text52__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,IIF(wtbl.TOT=0,iif((wtbl.DB_I+wtbl.DB_R)-(wtbl.CR_I+wtbl.CR_R)>0,(wtbl.DB_I+wtbl.DB_R)-(wtbl.CR_I+wtbl.CR_R),0),0))}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text52_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As String
        result = Text52.TextFormat.Format(CheckExcelValue(sender, CType(ChangeType(Text52_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return result
    End Function
#End Region
#Region "GroupHeader1"
    ''' <summary>
    ''' Runs at the start of each group. It restarts the eight group-level sums and blanks their
    ''' cells, so a new group's totals start from zero and no text from the previous group remains.
    ''' A sum added to this set but not reset here would carry over from one group to the next.
    ''' </summary>
    Public Sub GroupHeader1__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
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
        Text49_Sum.Init()
        CType(Text49, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text48_Sum.Init()
        CType(Text48, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text35_Sum.Init()
        CType(Text35, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
    End Sub
    ''' <summary>
    ''' When GroupHeader1 finishes rendering, binds each group total cell to its *_GetValue_End
    ''' function. The printed copies kept through StoreToPrinted then receive the formatted sums.
    ''' </summary>
    Public Sub GroupHeader1__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        CType(Text36, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text36_GetValue_End))
        CType(Text37, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text37_GetValue_End))
        CType(Text38, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text38_GetValue_End))
        CType(Text39, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text39_GetValue_End))
        CType(Text40, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text40_GetValue_End))
        CType(Text49, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text49_GetValue_End))
        CType(Text48, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text48_GetValue_End))
        CType(Text35, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text35_GetValue_End))
    End Sub
#End Region
#Region "Data1"
    ''' <summary>
    ''' Restarts the second set of eight sums only when Data1 begins rendering, so they accumulate
    ''' across every group of the band instead of one group.
    ''' </summary>
    Public Sub Data1__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text34_Sum.Init()
        CType(Text34, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text41_Sum.Init()
        CType(Text41, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text42_Sum.Init()
        CType(Text42, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text43_Sum.Init()
        CType(Text43, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text44_Sum.Init()
        CType(Text44, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text45_Sum.Init()
        CType(Text45, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text53_Sum.Init()
        CType(Text53, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text52_Sum.Init()
        CType(Text52, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
    End Sub
    ''' <summary>
    ''' Same binding step as GroupHeader1__EndRender, for the Data1-level cells, so they show the
    ''' sums reached when Data1 finishes rendering.
    ''' </summary>
    Public Sub Data1__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        CType(Text34, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text34_GetValue_End))
        CType(Text41, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text41_GetValue_End))
        CType(Text42, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text42_GetValue_End))
        CType(Text43, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text43_GetValue_End))
        CType(Text44, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text44_GetValue_End))
        CType(Text45, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text45_GetValue_End))
        CType(Text53, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text53_GetValue_End))
        CType(Text52, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text52_GetValue_End))
    End Sub
    ''' <summary>
    ''' Runs for each Data1 row and feeds the current wtbl row into all sixteen sums. Rows whose TOT
    ''' is not 0 contribute 0D, so only TOT = 0 rows make up any total. Each group sum has a
    ''' Data1-level twin fed the identical value: 36/41, 37/42, 38/43, 39/44, 40/45, 49/53, 48/52
    ''' and 35/34.
    ''' </summary>
    Public Sub Data1__Rendering(ByVal sender As Object, ByVal e As System.EventArgs)
        Text36_Sum.CalcItem(IIf(wtbl.TOT = 0, wtbl.CR_I, 0D))
        Text37_Sum.CalcItem(IIf(wtbl.TOT = 0, wtbl.DB_R, 0D))
        Text38_Sum.CalcItem(IIf(wtbl.TOT = 0, wtbl.CR_R, 0D))
        Text39_Sum.CalcItem(IIf(wtbl.TOT = 0, Decimal.Add(wtbl.DB_I, wtbl.DB_R), 0D))
        Text40_Sum.CalcItem(IIf(wtbl.TOT = 0, Decimal.Add(wtbl.CR_I, wtbl.CR_R), 0D))
        ' For a row with CR_I 100, CR_R 50, DB_I 30 and DB_R 20, this line adds 100 and the next
        ' line adds 0. A TOT = 1 row adds 0 to both.
        Text49_Sum.CalcItem(IIf(wtbl.TOT = 0, IIf(Decimal.Subtract(Decimal.Add(wtbl.CR_I, wtbl.CR_R), Decimal.Add(wtbl.DB_I, wtbl.DB_R)) > 0, Decimal.Subtract(Decimal.Add(wtbl.CR_I, wtbl.CR_R), Decimal.Add(wtbl.DB_I, wtbl.DB_R)), 0D), 0D))
        Text48_Sum.CalcItem(IIf(wtbl.TOT = 0, IIf(Decimal.Subtract(Decimal.Add(wtbl.DB_I, wtbl.DB_R), Decimal.Add(wtbl.CR_I, wtbl.CR_R)) > 0, Decimal.Subtract(Decimal.Add(wtbl.DB_I, wtbl.DB_R), Decimal.Add(wtbl.CR_I, wtbl.CR_R)), 0D), 0D))
        Text35_Sum.CalcItem(IIf(wtbl.TOT = 0, wtbl.DB_I, 0D))
        ' From here on, the Data1-level twins receive the same values as the group sums above. A
        ' change to one calculation must be copied to its twin and to both matching placeholder
        ' expressions.
        Text34_Sum.CalcItem(IIf(wtbl.TOT = 0, wtbl.DB_I, 0D))
        Text41_Sum.CalcItem(IIf(wtbl.TOT = 0, wtbl.CR_I, 0D))
        Text42_Sum.CalcItem(IIf(wtbl.TOT = 0, wtbl.DB_R, 0D))
        Text43_Sum.CalcItem(IIf(wtbl.TOT = 0, wtbl.CR_R, 0D))
        Text44_Sum.CalcItem(IIf(wtbl.TOT = 0, Decimal.Add(wtbl.DB_I, wtbl.DB_R), 0D))
        Text45_Sum.CalcItem(IIf(wtbl.TOT = 0, Decimal.Add(wtbl.CR_I, wtbl.CR_R), 0D))
        Text53_Sum.CalcItem(IIf(wtbl.TOT = 0, IIf(Decimal.Subtract(Decimal.Add(wtbl.CR_I, wtbl.CR_R), Decimal.Add(wtbl.DB_I, wtbl.DB_R)) > 0, Decimal.Subtract(Decimal.Add(wtbl.CR_I, wtbl.CR_R), Decimal.Add(wtbl.DB_I, wtbl.DB_R)), 0D), 0D))
        Text52_Sum.CalcItem(IIf(wtbl.TOT = 0, IIf(Decimal.Subtract(Decimal.Add(wtbl.DB_I, wtbl.DB_R), Decimal.Add(wtbl.CR_I, wtbl.CR_R)) > 0, Decimal.Subtract(Decimal.Add(wtbl.DB_I, wtbl.DB_R), Decimal.Add(wtbl.CR_I, wtbl.CR_R)), 0D), 0D))
    End Sub
#End Region
#Region "Lista_BalantaWordsToEnd"
    ''' <summary>
    ''' When Lista_BalantaWordsToEnd finishes rendering, binds Text50's text to Text50_GetValue_End,
    ''' the same deferred-text step used for the totals.
    ''' </summary>
    Public Sub Lista_BalantaWordsToEnd__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        CType(Text50, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text50_GetValue_End))
    End Sub
#End Region
End Class
