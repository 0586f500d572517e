' Fills the text cells of a report bound to the wtbl data source: it formats values per row,
' restyles cells whose value is zero and builds column totals. Each per-row cell passes a wtbl
' field through CheckExcelValue and then the cell's own TextFormat. Condition handlers restyle and
' disable a cell when its field, R5 through R12, is exactly zero. Totals are built in three stages
' on the Data1 band. BeginRender resets each Sum accumulator and clears its cell, Rendering adds
' the current row's field for every data row, and EndRender attaches the matching _GetValue_End
' function, so each total cell gets its final text only after all rows are counted.
' Report_EndRender then checks the last rendered page and may remove it.
Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport


    ''' <summary>
    ''' Reads R4 from the current wtbl row and passes it, together with the sending component, to
    ''' CheckExcelValue. Text13's own TextFormat formats the result, so the cell's format settings
    ''' decide the shown text.
    ''' </summary>
    Public Sub Text13__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text13.TextFormat.Format(CheckExcelValue(sender, wtbl.R4))
    End Sub

    ''' <summary>
    ''' Condition for the Text16 cell, which shows R5. It tests the raw R5 field of the current row,
    ''' not the cell's formatted text.
    ''' </summary>
    Private Sub Text16_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Only an exact zero triggers the restyle. R5 = 0 applies it, while R5 = 0.01 or any
        ' negative value leaves the designed style untouched.
        If wtbl.R5 = 0 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            ' Replaces whatever font the cell was designed with by Arial 8, passing
            ' StiConditionPermissions.All to ApplyFont.
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            ' Setting Enabled to False is the last step of the zero branch. The handler never sets
            ' it back to True, so a nonzero value simply leaves Enabled as it already is.
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Shows R5, the same field that Text16_Conditions tests, so both methods must be changed
    ''' together if this column moves to another field.
    ''' </summary>
    Public Sub Text16__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text16.TextFormat.Format(CheckExcelValue(sender, wtbl.R5))
    End Sub

    ''' <summary>
    ''' Applies the same zero test and the same five style steps to R6 for the Text14 cell. The
    ''' style steps are repeated word for word in every condition handler in this class, so a style
    ''' change must be made in each one.
    ''' </summary>
    Private Sub Text14_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If wtbl.R6 = 0 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Shows R6, the field tested by Text14_Conditions.
    ''' </summary>
    Public Sub Text14__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text14.TextFormat.Format(CheckExcelValue(sender, wtbl.R6))
    End Sub

    ''' <summary>
    ''' Applies the zero test to R7 for the Text17 cell, with the same restyle as above.
    ''' </summary>
    Private Sub Text17_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If wtbl.R7 = 0 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Shows R7, the field tested by Text17_Conditions.
    ''' </summary>
    Public Sub Text17__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text17.TextFormat.Format(CheckExcelValue(sender, wtbl.R7))
    End Sub

    ''' <summary>
    ''' Shows the CIF field through the same CheckExcelValue and TextFormat path as the R cells.
    ''' </summary>
    Public Sub Text43__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text43.TextFormat.Format(CheckExcelValue(sender, wtbl.CIF))
    End Sub

    ''' <summary>
    ''' Shows SOLD for the current row. The band total of the same field is built separately through
    ''' Text22_Sum.
    ''' </summary>
    Public Sub Text89__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text89.TextFormat.Format(CheckExcelValue(sender, wtbl.SOLD))
    End Sub

    ''' <summary>
    ''' The numbering jumps here: Text103 through Text107 carry R8 through R12, so a cell's number
    ''' gives no hint of its field. This handler tests R8.
    ''' </summary>
    Private Sub Text103_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If wtbl.R8 = 0 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text103__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text103.TextFormat.Format(CheckExcelValue(sender, wtbl.R8))
    End Sub

    ''' <summary>
    ''' Applies the zero test to R9 for Text104.
    ''' </summary>
    Private Sub Text104_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If wtbl.R9 = 0 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text104__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text104.TextFormat.Format(CheckExcelValue(sender, wtbl.R9))
    End Sub

    ''' <summary>
    ''' Applies the zero test to R10 for Text105.
    ''' </summary>
    Private Sub Text105_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If wtbl.R10 = 0 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text105__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text105.TextFormat.Format(CheckExcelValue(sender, wtbl.R10))
    End Sub

    ''' <summary>
    ''' Applies the zero test to R11 for Text106.
    ''' </summary>
    Private Sub Text106_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If wtbl.R11 = 0 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text106__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text106.TextFormat.Format(CheckExcelValue(sender, wtbl.R11))
    End Sub

    ''' <summary>
    ''' Applies the zero test to R12 for Text107, the last of the restyled columns.
    ''' </summary>
    Private Sub Text107_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If wtbl.R12 = 0 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text107__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text107.TextFormat.Format(CheckExcelValue(sender, wtbl.R12))
    End Sub

    ''' <summary>
    ''' Row total across the twelve R fields, added up before CheckExcelValue sees it. For example,
    ''' R1 = 10, R2 = 5 and the rest 0 give 15. RESTANTA, SOLD and CIF are not part of this sum.
    ''' </summary>
    Public Sub Text2__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text2.TextFormat.Format(CheckExcelValue(sender, wtbl.R1 + wtbl.R2 + wtbl.R3 + wtbl.R4 + wtbl.R5 + wtbl.R6 + wtbl.R7 + wtbl.R8 + wtbl.R9 + wtbl.R10 + wtbl.R11 + wtbl.R12))
    End Sub

    ''' <summary>
    ''' Shows RESTANTA for the current row. Its band total appears in Text9, accumulated by
    ''' Text9_Sum.
    ''' </summary>
    Public Sub Text8__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text8.TextFormat.Format(CheckExcelValue(sender, wtbl.RESTANTA))
    End Sub

    ''' <summary>
    ''' Fixed label text for the totals row.
    ''' </summary>
    Public Sub Text3__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL : "
    End Sub

    ''' <summary>
    ''' Sets a placeholder expression instead of a number. StoreToPrinted keeps this value on the
    ''' printed component, so its text can be replaced once Data1__EndRender binds
    ''' Text22_GetValue_End to the cell.
    ''' </summary>
    Public Sub Text22__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(wtbl.SOLD)}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Computes the final SOLD total. It reads the value accumulated in Text22_Sum, converts it to
    ''' Decimal with StiReport.ChangeType, and then sends it through CheckExcelValue and Text22's
    ''' TextFormat, the same path the per-row cells use.
    ''' </summary>
    Public Function Text22_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String
        ' Example: rows with SOLD values 100, 50 and 25 leave Text22_Sum at 175, which becomes
        ' Decimal 175 before formatting.
        value = Text22.TextFormat.Format(CheckExcelValue(sender, CType(Stimulsoft.Report.StiReport.ChangeType(Text22_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return value
    End Function

    ''' <summary>
    ''' Uses the same placeholder pattern for the R1 total. Text123 through Text134 map in order to
    ''' R1 through R12, matching Text123_Sum through Text134_Sum in Data1__Rendering.
    ''' </summary>
    Public Sub Text123__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(wtbl.R1)}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Builds the final R1 total from Text123_Sum, converted and formatted in the same way as in
    ''' Text22_GetValue_End.
    ''' </summary>
    Public Function Text123_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String
        value = Text123.TextFormat.Format(CheckExcelValue(sender, CType(Stimulsoft.Report.StiReport.ChangeType(Text123_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return value
    End Function

    ''' <summary>
    ''' Placeholder for the R2 total, which Text124_Sum accumulates.
    ''' </summary>
    Public Sub Text124__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(wtbl.R2)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text124_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String
        value = Text124.TextFormat.Format(CheckExcelValue(sender, CType(Stimulsoft.Report.StiReport.ChangeType(Text124_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return value
    End Function

    Public Sub Text125__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(wtbl.R3)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text125_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String
        value = Text125.TextFormat.Format(CheckExcelValue(sender, CType(Stimulsoft.Report.StiReport.ChangeType(Text125_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return value
    End Function

    ''' <summary>
    ''' Placeholder for the R4 total, which Text126_Sum accumulates.
    ''' </summary>
    Public Sub Text126__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(wtbl.R4)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text126_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String
        value = Text126.TextFormat.Format(CheckExcelValue(sender, CType(Stimulsoft.Report.StiReport.ChangeType(Text126_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return value
    End Function

    Public Sub Text127__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(wtbl.R5)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text127_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String
        value = Text127.TextFormat.Format(CheckExcelValue(sender, CType(Stimulsoft.Report.StiReport.ChangeType(Text127_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return value
    End Function

    Public Sub Text128__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(wtbl.R6)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text128_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String
        value = Text128.TextFormat.Format(CheckExcelValue(sender, CType(Stimulsoft.Report.StiReport.ChangeType(Text128_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return value
    End Function

    Public Sub Text129__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(wtbl.R7)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text129_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String
        value = Text129.TextFormat.Format(CheckExcelValue(sender, CType(Stimulsoft.Report.StiReport.ChangeType(Text129_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return value
    End Function

    ''' <summary>
    ''' Placeholder for the R8 total, which Text130_Sum accumulates.
    ''' </summary>
    Public Sub Text130__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(wtbl.R8)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text130_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String
        value = Text130.TextFormat.Format(CheckExcelValue(sender, CType(Stimulsoft.Report.StiReport.ChangeType(Text130_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return value
    End Function

    Public Sub Text131__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(wtbl.R9)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text131_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String
        value = Text131.TextFormat.Format(CheckExcelValue(sender, CType(Stimulsoft.Report.StiReport.ChangeType(Text131_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return value
    End Function

    Public Sub Text132__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(wtbl.R10)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text132_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String
        value = Text132.TextFormat.Format(CheckExcelValue(sender, CType(Stimulsoft.Report.StiReport.ChangeType(Text132_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return value
    End Function

    Public Sub Text133__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(wtbl.R11)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text133_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String
        value = Text133.TextFormat.Format(CheckExcelValue(sender, CType(Stimulsoft.Report.StiReport.ChangeType(Text133_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return value
    End Function

    ''' <summary>
    ''' Placeholder for the R12 total, the last of the R columns, which Text134_Sum accumulates.
    ''' </summary>
    Public Sub Text134__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(wtbl.R12)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text134_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String
        value = Text134.TextFormat.Format(CheckExcelValue(sender, CType(Stimulsoft.Report.StiReport.ChangeType(Text134_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return value
    End Function

    ''' <summary>
    ''' Placeholder for the RESTANTA total. The Text9 cell totals the field shown per row in Text8.
    ''' </summary>
    Public Sub Text9__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(wtbl.RESTANTA)}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Final RESTANTA total, read from Text9_Sum and converted and formatted like the other totals.
    ''' </summary>
    Public Function Text9_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim value As String
        value = Text9.TextFormat.Format(CheckExcelValue(sender, CType(Stimulsoft.Report.StiReport.ChangeType(Text9_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return value
    End Function

    ''' <summary>
    ''' Fixed caption text.
    ''' </summary>
    Public Sub Text5__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "SOLD"
    End Sub

    ''' <summary>
    ''' Fixed caption text.
    ''' </summary>
    Public Sub Text10__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "RESTANTE"
    End Sub

    ''' <summary>
    ''' Runs once the whole report has rendered and looks only at the last rendered page.
    ''' </summary>
    Public Sub Report_EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Takes the final entry in RenderedPages, found at index Count - 1.
        Dim p As Stimulsoft.Report.Components.StiPage = RenderedPages.Items(RenderedPages.Count - 1)
        ' Removes the last page only when it holds exactly four components. With four components
        ' it is dropped; with three or five it stays. No earlier page is checked.
        If p.GetComponents.Count = 4 Then RenderedPages.RemoveAt(RenderedPages.Count - 1)
    End Sub

    ''' <summary>
    ''' Must run before the first row of Data1. Init resets each accumulator so that totals from an
    ''' earlier pass of the band do not carry over. Clearing TextValue leaves each total cell empty
    ''' until its end-of-band function supplies the text.
    ''' </summary>
    Public Sub Data1__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text22_Sum.Init()
        Me.Text22.TextValue = ""
        Text123_Sum.Init()
        Me.Text123.TextValue = ""
        Text124_Sum.Init()
        Me.Text124.TextValue = ""
        Text125_Sum.Init()
        Me.Text125.TextValue = ""
        Text126_Sum.Init()
        Me.Text126.TextValue = ""
        Text127_Sum.Init()
        Me.Text127.TextValue = ""
        Text128_Sum.Init()
        Me.Text128.TextValue = ""
        Text129_Sum.Init()
        Me.Text129.TextValue = ""
        Text130_Sum.Init()
        Me.Text130.TextValue = ""
        Text131_Sum.Init()
        Me.Text131.TextValue = ""
        Text132_Sum.Init()
        Me.Text132.TextValue = ""
        Text133_Sum.Init()
        Me.Text133.TextValue = ""
        Text134_Sum.Init()
        Me.Text134.TextValue = ""
        Text9_Sum.Init()
        Me.Text9.TextValue = ""
    End Sub

    ''' <summary>
    ''' Runs after the band's last row. SetText binds each total cell to its _GetValue_End function,
    ''' which reads the accumulator filled by Data1__Rendering, so this binding has to come after
    ''' all CalcItem calls.
    ''' </summary>
    Public Sub Data1__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Text22.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text22_GetValue_End))
        Me.Text123.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text123_GetValue_End))
        Me.Text124.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text124_GetValue_End))
        Me.Text125.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text125_GetValue_End))
        Me.Text126.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text126_GetValue_End))
        Me.Text127.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text127_GetValue_End))
        Me.Text128.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text128_GetValue_End))
        Me.Text129.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text129_GetValue_End))
        Me.Text130.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text130_GetValue_End))
        Me.Text131.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text131_GetValue_End))
        Me.Text132.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text132_GetValue_End))
        Me.Text133.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text133_GetValue_End))
        Me.Text134.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text134_GetValue_End))
        Me.Text9.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text9_GetValue_End))
    End Sub

    ''' <summary>
    ''' Runs once for each data row and adds that row's fields into the fourteen accumulators. Each
    ''' call adds exactly once, so every total equals the sum over all Rendering calls since the
    ''' last BeginRender.
    ''' </summary>
    Public Sub Data1__Rendering(ByVal sender As Object, ByVal e As System.EventArgs)
        ' SOLD goes to Text22_Sum, R1 through R12 go to Text123_Sum through Text134_Sum, and
        ' RESTANTA goes to Text9_Sum. This pairing must match the _GetValue_End functions that
        ' read the same accumulators.
        Text22_Sum.CalcItem(wtbl.SOLD)
        Text123_Sum.CalcItem(wtbl.R1)
        Text124_Sum.CalcItem(wtbl.R2)
        Text125_Sum.CalcItem(wtbl.R3)
        Text126_Sum.CalcItem(wtbl.R4)
        Text127_Sum.CalcItem(wtbl.R5)
        Text128_Sum.CalcItem(wtbl.R6)
        Text129_Sum.CalcItem(wtbl.R7)
        Text130_Sum.CalcItem(wtbl.R8)
        Text131_Sum.CalcItem(wtbl.R9)
        Text132_Sum.CalcItem(wtbl.R10)
        Text133_Sum.CalcItem(wtbl.R11)
        Text134_Sum.CalcItem(wtbl.R12)
        Text9_Sum.CalcItem(wtbl.RESTANTA)
    End Sub

    ''' <summary>
    ''' When the ReportWordsToEnd component finishes rendering, Text50 is bound to
    ''' Text50_GetValue_End in the same late-binding way as the Data1 totals.
    ''' </summary>
    Public Sub ReportWordsToEnd__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Text50.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text50_GetValue_End))
    End Sub

End Class
