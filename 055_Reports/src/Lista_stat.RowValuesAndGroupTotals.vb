' Builds the displayed values for the Lista_stat Stimulsoft report: some handlers format single
' fields of the current stat row, and 23 others produce per-group totals. Totals take three steps.
' GroupHeaderBand1__BeginRender resets each TextNN_Sum accumulator and blanks its text.
' Data1__Rendering then adds the row's field to each accumulator. Finally
' GroupHeaderBand1__EndRender attaches the TextNN_GetValue_End functions, which format the
' collected sums, so the printed text comes from the accumulators rather than from the placeholder
' strings. A field therefore appears in three places: the placeholder string, the CalcItem line
' and the SetText line for its component.
Partial Public Class Lista_stat
    Inherits Stimulsoft.Report.StiReport


    ''' <summary>
    ''' Formats the current row's stat.SNOAPTE. The value goes through CheckExcelValue first and
    ''' then the component's own TextFormat, so the number format is set on Text76 in the report
    ''' layout rather than here. Text77 totals the same field.
    ''' </summary>
    Public Sub Text76__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text76.TextFormat.Format(CheckExcelValue(sender, stat.SNOAPTE))
    End Sub

    ''' <summary>
    ''' Unlike Text76, this uses the class's ToString helper with True as its third argument instead
    ''' of TextFormat. Changing how this cell looks therefore means changing the helper call, not
    ''' the component format. Text91 totals stat.Z_CM_A.
    ''' </summary>
    Public Sub Text79__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stat.Z_CM_A, True)
    End Sub

    ''' <summary>
    ''' Row value of stat.PRIMA_NETA, shown in the same way as Text76. Its group total is Text81.
    ''' </summary>
    Public Sub Text80__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text80.TextFormat.Format(CheckExcelValue(sender, stat.PRIMA_NETA))
    End Sub

    ''' <summary>
    ''' Row value of stat.SUM_SOMTEH, passed through the same ToString helper as Text79. Its group
    ''' total is Text82.
    ''' </summary>
    Public Sub Text83__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stat.SUM_SOMTEH, True)
    End Sub

    ''' <summary>
    ''' Row value of stat.AN. None of the TextNN_Sum accumulators in this class collects this field.
    ''' </summary>
    Public Sub Text84__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stat.AN, True)
    End Sub

    ''' <summary>
    ''' Row value of stat.NTREALZ, formatted through Text88's TextFormat. Its group total is Text85.
    ''' </summary>
    Public Sub Text88__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text88.TextFormat.Format(CheckExcelValue(sender, stat.NTREALZ))
    End Sub

    ''' <summary>
    ''' Fixed caption with no data lookup, so it prints the same on every pass.
    ''' </summary>
    Public Sub Text89__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL"
    End Sub

    ''' <summary>
    ''' Sets only a placeholder. The real total is built by Text91_Sum.CalcItem in Data1__Rendering
    ''' and written later by Text91_GetValue_End, so the field named in this string must match the
    ''' CalcItem line. Otherwise the printed figure and this text would describe different columns.
    ''' </summary>
    Public Sub Text91__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,stat.Z_CM_A)}"
        ' Keeps this printed component so that Stimulsoft can replace its text once
        ' GroupHeaderBand1__EndRender binds Text91_GetValue_End. Without this flag, the
        ' placeholder would stay as printed.
        e.StoreToPrinted= True
    End Sub

    ''' <summary>
    ''' Reads the accumulated sum and converts it to Decimal with ChangeType, then CDec. The result
    ''' goes through CheckExcelValue and then Text91's TextFormat. For example, rows with Z_CM_A of
    ''' 2, 3 and 5 in one group leave 10 in Text91_Sum, and that 10 is what gets formatted. It runs
    ''' only after the group's rows have been fed, so calling it earlier would show a partial total.
    ''' </summary>
    Public Function Text91_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return Text91.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text91_Sum.GetValue(), GetType(Decimal), True))))
    End Function


    ''' <summary>
    ''' Same placeholder pattern as Text91, for stat.REST_PLATA. Its value comes from Text126_Sum.
    ''' </summary>
    Public Sub Text126__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,stat.REST_PLATA)}"
        e.StoreToPrinted= True
    End Sub

    ''' <summary>
    ''' Formats the Text126_Sum result in the same way as Text91_GetValue_End. Because the value is
    ''' cast to Decimal, fractional sums keep their decimals until TextFormat is applied.
    ''' </summary>
    Public Function Text126_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return Text126.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text126_Sum.GetValue(), GetType(Decimal), True))))
    End Function


    ''' <summary>
    ''' Placeholder for the group total of stat.CARD, which Text127_Sum collects row by row.
    ''' </summary>
    Public Sub Text127__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,stat.CARD)}"
        e.StoreToPrinted= True
    End Sub

    ''' <summary>
    ''' Turns Text127_Sum into text by the same Decimal conversion and formatting path as the other
    ''' totals.
    ''' </summary>
    Public Function Text127_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return Text127.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text127_Sum.GetValue(), GetType(Decimal), True))))
    End Function


    ''' <summary>
    ''' Shows wSemnat2 through the ToString helper. The pairing is not numeric: Text154 shows
    ''' wSemnat1, Text155 shows wSemnat2 and Text156 shows wSemnat3. These values come from fields
    ''' of the class, not from the stat row, so they do not change from row to row within this code.
    ''' </summary>
    Public Sub Text155__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wSemnat2, True)
    End Sub

    ''' <summary>
    ''' Shows wSemnat1 for Text154, using the same helper call as Text155.
    ''' </summary>
    Public Sub Text154__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wSemnat1, True)
    End Sub

    ''' <summary>
    ''' Shows wSemnat3 for Text156, using the same helper call as Text155.
    ''' </summary>
    Public Sub Text156__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wSemnat3, True)
    End Sub

    ''' <summary>
    ''' Placeholder for the group total of stat.SUM_REALIZ. The value is filled in later from
    ''' Text11_Sum.
    ''' </summary>
    Public Sub Text11__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,stat.SUM_REALIZ)}"
        e.StoreToPrinted= True
    End Sub

    ''' <summary>
    ''' Formats Text11_Sum once the group has been collected.
    ''' </summary>
    Public Function Text11_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return Text11.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text11_Sum.GetValue(), GetType(Decimal), True))))
    End Function


    ''' <summary>
    ''' Placeholder for the group total of stat.ORE_LUCRATE. Text17_GetValue_End converts it to
    ''' Decimal like the money columns, so it follows Text17's TextFormat too.
    ''' </summary>
    Public Sub Text17__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,stat.ORE_LUCRATE)}"
        e.StoreToPrinted= True
    End Sub

    Public Function Text17_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return Text17.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text17_Sum.GetValue(), GetType(Decimal), True))))
    End Function


    ''' <summary>
    ''' Placeholder for the group total of stat.ZILE_LUCRATE, collected by Text27_Sum.
    ''' </summary>
    Public Sub Text27__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,stat.ZILE_LUCRATE)}"
        e.StoreToPrinted= True
    End Sub

    Public Function Text27_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return Text27.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text27_Sum.GetValue(), GetType(Decimal), True))))
    End Function


    ''' <summary>
    ''' Placeholder for the group total of stat.Z_CO, collected by Text31_Sum.
    ''' </summary>
    Public Sub Text31__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,stat.Z_CO)}"
        e.StoreToPrinted= True
    End Sub

    Public Function Text31_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return Text31.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text31_Sum.GetValue(), GetType(Decimal), True))))
    End Function


    Public Sub Text43__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,stat.S_CM_A)}"
        e.StoreToPrinted= True
    End Sub

    Public Function Text43_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return Text43.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text43_Sum.GetValue(), GetType(Decimal), True))))
    End Function


    ''' <summary>
    ''' Placeholder for the group total of stat.PENSIE. For example, rows of 100, 250.5 and 0 give
    ''' 350.5 in Text48_Sum, which Text48_GetValue_End then formats.
    ''' </summary>
    Public Sub Text48__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,stat.PENSIE)}"
        e.StoreToPrinted= True
    End Sub

    Public Function Text48_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return Text48.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text48_Sum.GetValue(), GetType(Decimal), True))))
    End Function


    Public Sub Text51__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,stat.BRUT_CO)}"
        e.StoreToPrinted= True
    End Sub

    Public Function Text51_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return Text51.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text51_Sum.GetValue(), GetType(Decimal), True))))
    End Function


    Public Sub Text58__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,stat.PRIMA)}"
        e.StoreToPrinted= True
    End Sub

    Public Function Text58_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return Text58.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text58_Sum.GetValue(), GetType(Decimal), True))))
    End Function


    ''' <summary>
    ''' Placeholder for the group total of stat.BRUT. Text63 totals it while Text51 totals
    ''' stat.BRUT_CO, so the two must not be swapped in CalcItem.
    ''' </summary>
    Public Sub Text63__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,stat.BRUT)}"
        e.StoreToPrinted= True
    End Sub

    Public Function Text63_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return Text63.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text63_Sum.GetValue(), GetType(Decimal), True))))
    End Function


    Public Sub Text64__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,stat.SOMAJ)}"
        e.StoreToPrinted= True
    End Sub

    Public Function Text64_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return Text64.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text64_Sum.GetValue(), GetType(Decimal), True))))
    End Function


    Public Sub Text65__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,stat.SANATATE)}"
        e.StoreToPrinted= True
    End Sub

    Public Function Text65_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return Text65.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text65_Sum.GetValue(), GetType(Decimal), True))))
    End Function


    Public Sub Text66__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,stat.VENIT_NET)}"
        e.StoreToPrinted= True
    End Sub

    Public Function Text66_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return Text66.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text66_Sum.GetValue(), GetType(Decimal), True))))
    End Function


    Public Sub Text68__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,stat.DEDUCERI)}"
        e.StoreToPrinted= True
    End Sub

    Public Function Text68_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return Text68.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text68_Sum.GetValue(), GetType(Decimal), True))))
    End Function


    Public Sub Text69__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,stat.ALTE_SUME_IMPOZ)}"
        e.StoreToPrinted= True
    End Sub

    Public Function Text69_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return Text69.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text69_Sum.GetValue(), GetType(Decimal), True))))
    End Function


    Public Sub Text74__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,stat.VENIT_IMPOZABIL)}"
        e.StoreToPrinted= True
    End Sub

    Public Function Text74_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return Text74.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text74_Sum.GetValue(), GetType(Decimal), True))))
    End Function


    Public Sub Text75__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,stat.IMPOZIT)}"
        e.StoreToPrinted= True
    End Sub

    Public Function Text75_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return Text75.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text75_Sum.GetValue(), GetType(Decimal), True))))
    End Function


    ''' <summary>
    ''' Placeholder for the group total of stat.SNOAPTE. The same field's row value is shown by
    ''' Text76.
    ''' </summary>
    Public Sub Text77__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,stat.SNOAPTE)}"
        e.StoreToPrinted= True
    End Sub

    Public Function Text77_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return Text77.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text77_Sum.GetValue(), GetType(Decimal), True))))
    End Function


    ''' <summary>
    ''' Placeholder for the group total of stat.PRIMA_NETA. The row value is shown by Text80.
    ''' </summary>
    Public Sub Text81__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,stat.PRIMA_NETA)}"
        e.StoreToPrinted= True
    End Sub

    Public Function Text81_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return Text81.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text81_Sum.GetValue(), GetType(Decimal), True))))
    End Function


    ''' <summary>
    ''' Placeholder for the group total of stat.NTREALZ. The row value is shown by Text88.
    ''' </summary>
    Public Sub Text85__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,stat.NTREALZ)}"
        e.StoreToPrinted= True
    End Sub

    Public Function Text85_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return Text85.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text85_Sum.GetValue(), GetType(Decimal), True))))
    End Function


    ''' <summary>
    ''' Placeholder for the group total of stat.SUM_SOMTEH. The row value is shown by Text83.
    ''' </summary>
    Public Sub Text82__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,stat.SUM_SOMTEH)}"
        e.StoreToPrinted= True
    End Sub

    Public Function Text82_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return Text82.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text82_Sum.GetValue(), GetType(Decimal), True))))
    End Function


    ''' <summary>
    ''' Runs when a group starts. It resets every accumulator so that each group's totals begin from
    ''' an empty sum. Without this reset, a second group would print its own rows plus everything
    ''' from earlier groups. Any new total component needs both its Init and its TextValue reset
    ''' added here.
    ''' </summary>
    Public Sub GroupHeaderBand1__BeginRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Text91_Sum.Init()
        ' Blanks the stored text, so no value left over from a previous group remains before the
        ' deferred text is set.
        Text91.TextValue=""
        Text126_Sum.Init()
        Text126.TextValue=""
        Text127_Sum.Init()
        Text127.TextValue=""
        Text11_Sum.Init()
        Text11.TextValue=""
        Text17_Sum.Init()
        Text17.TextValue=""
        Text27_Sum.Init()
        Text27.TextValue=""
        Text31_Sum.Init()
        Text31.TextValue=""
        Text43_Sum.Init()
        Text43.TextValue=""
        Text48_Sum.Init()
        Text48.TextValue=""
        Text51_Sum.Init()
        Text51.TextValue=""
        Text58_Sum.Init()
        Text58.TextValue=""
        Text63_Sum.Init()
        Text63.TextValue=""
        Text64_Sum.Init()
        Text64.TextValue=""
        Text65_Sum.Init()
        Text65.TextValue=""
        Text66_Sum.Init()
        Text66.TextValue=""
        Text68_Sum.Init()
        Text68.TextValue=""
        Text69_Sum.Init()
        Text69.TextValue=""
        Text74_Sum.Init()
        Text74.TextValue=""
        Text75_Sum.Init()
        Text75.TextValue=""
        Text77_Sum.Init()
        Text77.TextValue=""
        Text81_Sum.Init()
        Text81.TextValue=""
        Text85_Sum.Init()
        Text85.TextValue=""
        Text82_Sum.Init()
        Text82.TextValue=""
    End Sub

    ''' <summary>
    ''' Runs when the group's render ends, after Data1__Rendering has fed all of its rows. It binds
    ''' each total component to its _End function, which formats the finished sum. The list must
    ''' cover the same components as the Init list and the CalcItem list, or a total will either
    ''' stay a placeholder or print a stale value.
    ''' </summary>
    Public Sub GroupHeaderBand1__EndRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' SetText takes a StiGetValue delegate, so the text is computed by Text91_GetValue_End
        ' when Stimulsoft asks for it, not at this moment.
        Text91.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text91_GetValue_End))
        Text126.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text126_GetValue_End))
        Text127.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text127_GetValue_End))
        Text11.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text11_GetValue_End))
        Text17.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text17_GetValue_End))
        Text27.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text27_GetValue_End))
        Text31.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text31_GetValue_End))
        Text43.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text43_GetValue_End))
        Text48.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text48_GetValue_End))
        Text51.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text51_GetValue_End))
        Text58.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text58_GetValue_End))
        Text63.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text63_GetValue_End))
        Text64.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text64_GetValue_End))
        Text65.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text65_GetValue_End))
        Text66.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text66_GetValue_End))
        Text68.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text68_GetValue_End))
        Text69.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text69_GetValue_End))
        Text74.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text74_GetValue_End))
        Text75.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text75_GetValue_End))
        Text77.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text77_GetValue_End))
        Text81.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text81_GetValue_End))
        Text85.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text85_GetValue_End))
        Text82.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text82_GetValue_End))
    End Sub

    ''' <summary>
    ''' Called once for each Data1 row. It adds that row's field value to the matching accumulator,
    ''' so the order of events matters: Init at group start, CalcItem per row, and the _End
    ''' functions read the result. A row skipped here leaves its value out of every group total.
    ''' </summary>
    Public Sub Data1__Rendering(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The field given to CalcItem here must be the same field named in Text91's placeholder
        ' string, because only this value reaches the printed total.
        Text91_Sum.CalcItem( stat.Z_CM_A )
        Text126_Sum.CalcItem( stat.REST_PLATA )
        Text127_Sum.CalcItem( stat.CARD )
        Text11_Sum.CalcItem( stat.SUM_REALIZ )
        Text17_Sum.CalcItem( stat.ORE_LUCRATE )
        Text27_Sum.CalcItem( stat.ZILE_LUCRATE )
        Text31_Sum.CalcItem( stat.Z_CO )
        Text43_Sum.CalcItem( stat.S_CM_A )
        Text48_Sum.CalcItem( stat.PENSIE )
        Text51_Sum.CalcItem( stat.BRUT_CO )
        Text58_Sum.CalcItem( stat.PRIMA )
        Text63_Sum.CalcItem( stat.BRUT )
        Text64_Sum.CalcItem( stat.SOMAJ )
        Text65_Sum.CalcItem( stat.SANATATE )
        Text66_Sum.CalcItem( stat.VENIT_NET )
        Text68_Sum.CalcItem( stat.DEDUCERI )
        Text69_Sum.CalcItem( stat.ALTE_SUME_IMPOZ )
        Text74_Sum.CalcItem( stat.VENIT_IMPOZABIL )
        Text75_Sum.CalcItem( stat.IMPOZIT )
        Text77_Sum.CalcItem( stat.SNOAPTE )
        Text81_Sum.CalcItem( stat.PRIMA_NETA )
        Text85_Sum.CalcItem( stat.NTREALZ )
        ' Text82 collects stat.SUM_SOMTEH even though it appears last. The Sum components are
        ' independent of one another, so the order of these lines does not affect the results.
        Text82_Sum.CalcItem( stat.SUM_SOMTEH )
    End Sub

    ''' <summary>
    ''' Binds Text44 to Text44_GetValue_End after the ListaWordsToEnd component finishes rendering.
    ''' Text44's text is therefore deferred in the same way as the group totals, but it is tied to
    ''' this component's EndRender rather than to the group header's.
    ''' </summary>
    Public Sub ListaWordsToEnd__EndRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Text44.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text44_GetValue_End))
    End Sub

End Class
