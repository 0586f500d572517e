' Keeps running totals for the Lista_stat report and prints them once each scope is finished.
' Data1__Rendering adds the current row's stat fields into two sets of accumulators.
' GroupHeader1__BeginRender resets one set and Data1__BeginRender resets the other, each also
' blanking the matching text boxes. The two EndRender handlers then register the _GetValue_End
' functions through SetText, so each box is filled later from its accumulator's final total. The
' needed order for a scope is reset, then one Rendering call per row, then delegate registration;
' the accumulators are the state these handlers share.
Imports System.Drawing.Printing
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components

Partial Public Class Lista_stat
    Inherits Stimulsoft.Report.StiReport


    ''' <summary>
    ''' Builds the final text for Text148 after its band has rendered; Data1__EndRender registers it
    ''' as a delegate. It reads the accumulated sum, converts it to Decimal, passes it through
    ''' CheckExcelValue together with the sender, and formats it with Text148's own TextFormat.
    ''' Example: rows with REST_PLATA 100.50 and 200 leave Text148_Sum at 300.50, which is then
    ''' formatted for display.
    ''' </summary>
    Function Text148_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim _retVal As Decimal = StiReport.ChangeType(Text148_Sum.GetValue, GetType(System.Decimal), True)
        Text148_GetValue_End = Text148.TextFormat.Format(CheckExcelValue(sender, _retVal))
    End Function
    ''' <summary>
    ''' Sets the component's value to an expression string naming a Sum over Data1 of
    ''' stat.ORE_LUCRATE, instead of a computed number. StoreToPrinted is set to True so the value
    ''' is kept with the printed component.
    ''' </summary>
    Sub Text160__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "#%#{Sum(Data1,stat.ORE_LUCRATE)}"
            e.StoreToPrinted = True

    End Sub
    ''' <summary>
    ''' Gives Text160 its final value once Data1 has finished: the ORE_LUCRATE total from
    ''' Text160_Sum is converted to Decimal, checked through CheckExcelValue and formatted with
    ''' Text160's format, as Text148 is.
    ''' </summary>
    Function Text160_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim _retVal As Decimal = StiReport.ChangeType(Text160_Sum.GetValue, GetType(System.Decimal), True)
        Text160_GetValue_End = Text160.TextFormat.Format(CheckExcelValue(sender, _retVal))
    End Function
    ''' <summary>
    ''' Does for ZILE_LUCRATE what Text160__GetValue does for ORE_LUCRATE: it stores a Sum
    ''' expression string and keeps it on the printed component.
    ''' </summary>
    Sub Text168__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
            e.Value = "#%#{Sum(Data1,stat.ZILE_LUCRATE)}"
            e.StoreToPrinted = true

    End Sub
    ''' <summary>
    ''' Formats the ZILE_LUCRATE total held in Text168_Sum, in the same steps as the other
    ''' _GetValue_End functions.
    ''' </summary>
    Function Text168_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim _retVal As Decimal = StiReport.ChangeType(Text168_Sum.GetValue, GetType(System.Decimal), True)
        Text168_GetValue_End = Text168.TextFormat.Format(CheckExcelValue(sender, _retVal))
    End Function


    ''' <summary>
    ''' Runs each time GroupHeader1 begins rendering, so every group starts its totals at zero. Each
    ''' accumulator reset here is fed by the first block of Data1__Rendering. The text box is
    ''' blanked as well, so no figure from the previous group shows before the new total is written.
    ''' A box added to this set needs both lines here, a CalcItem call and a SetText registration.
    ''' </summary>
    Sub GroupHeader1__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text91_Sum.Init()
        Text91.TextValue = ""
        Text92_Sum.Init()
        Text92.TextValue = ""
        Text93_Sum.Init()
        Text93.TextValue = ""
        Text94_Sum.Init()
        Text94.TextValue = ""
        Text100_Sum.Init()
        Text100.TextValue = ""
        Text101_Sum.Init()
        Text101.TextValue = ""
        Text102_Sum.Init()
        Text102.TextValue = ""
        Text106_Sum.Init()
        Text106.TextValue = ""
        Text107_Sum.Init()
        Text107.TextValue = ""
        Text108_Sum.Init()
        Text108.TextValue = ""
        Text109_Sum.Init()
        Text109.TextValue = ""
        Text111_Sum.Init()
        Text111.TextValue = ""
        Text112_Sum.Init()
        Text112.TextValue = ""
        Text113_Sum.Init()
        Text113.TextValue = ""
        Text114_Sum.Init()
        Text114.TextValue = ""
        Text115_Sum.Init()
        Text115.TextValue = ""
        Text116_Sum.Init()
        Text116.TextValue = ""
        Text117_Sum.Init()
        Text117.TextValue = ""
        Text118_Sum.Init()
        Text118.TextValue = ""
        Text119_Sum.Init()
        Text119.TextValue = ""
        Text120_Sum.Init()
        Text120.TextValue = ""
        Text121_Sum.Init()
        Text121.TextValue = ""
        Text122_Sum.Init()
        Text122.TextValue = ""
        Text123_Sum.Init()
        Text123.TextValue = ""
        Text124_Sum.Init()
        Text124.TextValue = ""
        Text125_Sum.Init()
        Text125.TextValue = ""
        Text126_Sum.Init()
        Text126.TextValue = ""
        Text127_Sum.Init()
        Text127.TextValue = ""
        Text185_Sum.Init()
        Text185.TextValue = ""
        Text110_Sum.Init()
        Text110.TextValue = ""
        Text172_Sum.Init()
        Text172.TextValue = ""
        Text150_Sum.Init()
        Text150.TextValue = ""
        Text157_Sum.Init()
        Text157.TextValue = ""
    End Sub
    ''' <summary>
    ''' Registers, rather than sets, the group totals. Each Text box gets the address of its
    ''' _GetValue_End function, which reads its accumulator when the text is resolved. This lets the
    ''' header show sums of rows that render after it.
    ''' </summary>
    Sub GroupHeader1__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text91.SetText(AddressOf Text91_GetValue_End)
        Text92.SetText(AddressOf Text92_GetValue_End)
        Text93.SetText(AddressOf Text93_GetValue_End)
        Text94.SetText(AddressOf Text94_GetValue_End)
        Text100.SetText(AddressOf Text100_GetValue_End)
        Text101.SetText(AddressOf Text101_GetValue_End)
        Text102.SetText(AddressOf Text102_GetValue_End)
        Text106.SetText(AddressOf Text106_GetValue_End)
        Text107.SetText(AddressOf Text107_GetValue_End)
        Text108.SetText(AddressOf Text108_GetValue_End)
        Text109.SetText(AddressOf Text109_GetValue_End)
        Text111.SetText(AddressOf Text111_GetValue_End)
        Text112.SetText(AddressOf Text112_GetValue_End)
        Text113.SetText(AddressOf Text113_GetValue_End)
        Text114.SetText(AddressOf Text114_GetValue_End)
        Text115.SetText(AddressOf Text115_GetValue_End)
        Text116.SetText(AddressOf Text116_GetValue_End)
        Text117.SetText(AddressOf Text117_GetValue_End)
        Text118.SetText(AddressOf Text118_GetValue_End)
        Text119.SetText(AddressOf Text119_GetValue_End)
        Text120.SetText(AddressOf Text120_GetValue_End)
        Text121.SetText(AddressOf Text121_GetValue_End)
        Text122.SetText(AddressOf Text122_GetValue_End)
        Text123.SetText(AddressOf Text123_GetValue_End)
        Text124.SetText(AddressOf Text124_GetValue_End)
        Text125.SetText(AddressOf Text125_GetValue_End)
        Text126.SetText(AddressOf Text126_GetValue_End)
        Text127.SetText(AddressOf Text127_GetValue_End)
        Text185.SetText(AddressOf Text185_GetValue_End)
        Text110.SetText(AddressOf Text110_GetValue_End)
        Text172.SetText(AddressOf Text172_GetValue_End)
        Text150.SetText(AddressOf Text150_GetValue_End)
        Text157.SetText(AddressOf Text157_GetValue_End)
    End Sub
    ''' <summary>
    ''' Resets the second set of accumulators when the Data1 band begins rendering. This set is fed
    ''' by the second block of Data1__Rendering. These sums span the whole Data1 run, not one group,
    ''' because only this handler resets them.
    ''' </summary>
    Sub Data1__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text95_Sum.Init()
        Text95.TextValue = ""
        Text97_Sum.Init()
        Text97.TextValue = ""
        Text98_Sum.Init()
        Text98.TextValue = ""
        Text104_Sum.Init()
        Text104.TextValue = ""
        Text105_Sum.Init()
        Text105.TextValue = ""
        Text129_Sum.Init()
        Text129.TextValue = ""
        Text130_Sum.Init()
        Text130.TextValue = ""
        Text133_Sum.Init()
        Text133.TextValue = ""
        Text135_Sum.Init()
        Text135.TextValue = ""
        Text136_Sum.Init()
        Text136.TextValue = ""
        Text138_Sum.Init()
        Text138.TextValue = ""
        Text139_Sum.Init()
        Text139.TextValue = ""
        Text140_Sum.Init()
        Text140.TextValue = ""
        Text141_Sum.Init()
        Text141.TextValue = ""
        Text143_Sum.Init()
        Text143.TextValue = ""
        Text144_Sum.Init()
        Text144.TextValue = ""
        Text146_Sum.Init()
        Text146.TextValue = ""
        Text147_Sum.Init()
        Text147.TextValue = ""
        Text149_Sum.Init()
        Text149.TextValue = ""
        Text173_Sum.Init()
        Text173.TextValue = ""
        Text186_Sum.Init()
        Text186.TextValue = ""
        Text132_Sum.Init()
        Text132.TextValue = ""
        Text96_Sum.Init()
        Text96.TextValue = ""
        Text103_Sum.Init()
        Text103.TextValue = ""
        Text128_Sum.Init()
        Text128.TextValue = ""
        Text131_Sum.Init()
        Text131.TextValue = ""
        Text134_Sum.Init()
        Text134.TextValue = ""
        Text137_Sum.Init()
        Text137.TextValue = ""
        Text142_Sum.Init()
        Text142.TextValue = ""
        Text145_Sum.Init()
        Text145.TextValue = ""
        Text148_Sum.Init()
        Text148.TextValue = ""
        Text160_Sum.Init()
        Text160.TextValue = ""
        Text168_Sum.Init()
        Text168.TextValue = ""
    End Sub
    ''' <summary>
    ''' Registers the final-text delegates for the Data1-level totals, including Text148, Text160
    ''' and Text168. Their accumulators must already have taken every row before the delegates read
    ''' them.
    ''' </summary>
    Sub Data1__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text95.SetText(AddressOf Text95_GetValue_End)
        Text97.SetText(AddressOf Text97_GetValue_End)
        Text98.SetText(AddressOf Text98_GetValue_End)
        Text104.SetText(AddressOf Text104_GetValue_End)
        Text105.SetText(AddressOf Text105_GetValue_End)
        Text129.SetText(AddressOf Text129_GetValue_End)
        Text130.SetText(AddressOf Text130_GetValue_End)
        Text133.SetText(AddressOf Text133_GetValue_End)
        Text135.SetText(AddressOf Text135_GetValue_End)
        Text136.SetText(AddressOf Text136_GetValue_End)
        Text138.SetText(AddressOf Text138_GetValue_End)
        Text139.SetText(AddressOf Text139_GetValue_End)
        Text140.SetText(AddressOf Text140_GetValue_End)
        Text141.SetText(AddressOf Text141_GetValue_End)
        Text143.SetText(AddressOf Text143_GetValue_End)
        Text144.SetText(AddressOf Text144_GetValue_End)
        Text146.SetText(AddressOf Text146_GetValue_End)
        Text147.SetText(AddressOf Text147_GetValue_End)
        Text149.SetText(AddressOf Text149_GetValue_End)
        Text173.SetText(AddressOf Text173_GetValue_End)
        Text186.SetText(AddressOf Text186_GetValue_End)
        Text132.SetText(AddressOf Text132_GetValue_End)
        Text96.SetText(AddressOf Text96_GetValue_End)
        Text103.SetText(AddressOf Text103_GetValue_End)
        Text128.SetText(AddressOf Text128_GetValue_End)
        Text131.SetText(AddressOf Text131_GetValue_End)
        Text134.SetText(AddressOf Text134_GetValue_End)
        Text137.SetText(AddressOf Text137_GetValue_End)
        Text142.SetText(AddressOf Text142_GetValue_End)
        Text145.SetText(AddressOf Text145_GetValue_End)
        Text148.SetText(AddressOf Text148_GetValue_End)
        Text160.SetText(AddressOf Text160_GetValue_End)
        Text168.SetText(AddressOf Text168_GetValue_End)
    End Sub

    Sub Data1__Rendering(ByVal sender As Object, ByVal e As System.EventArgs)
        Text91_Sum.CalcItem(stat.SUM_REALIZ)
        Text92_Sum.CalcItem(stat.S_SPOR_1)
        Text93_Sum.CalcItem(stat.S_SPOR_2)
        Text94_Sum.CalcItem(stat.S_SPOR_3)
        Text100_Sum.CalcItem(stat.S_SPOR_4)
        Text101_Sum.CalcItem(stat.S_ORESUP_100)
        Text102_Sum.CalcItem(stat.S_ORESUP_75)
        Text106_Sum.CalcItem(stat.S_ORESUP_ALT)
        Text107_Sum.CalcItem(stat.SUMA_VECHIME)
        Text108_Sum.CalcItem(stat.S_ADAOS_BR)
        ' Two fields are added before being accumulated, so the box shows one combined total: with
        ' S_CM_U = 150 and S_CM_A = 50, the row adds 200.
        Text109_Sum.CalcItem(stat.S_CM_U + stat.S_CM_A)
        Text111_Sum.CalcItem(stat.BRUT_CO)
        Text112_Sum.CalcItem(stat.PRIMA)
        Text113_Sum.CalcItem(stat.SUMA_ACORD)
        Text114_Sum.CalcItem(stat.BRUT)
        ' SOMAJ and CCANG are likewise summed into one value per row before accumulation.
        Text115_Sum.CalcItem(stat.SOMAJ + stat.CCANG)
        Text116_Sum.CalcItem(stat.PENSIE)
        Text117_Sum.CalcItem(stat.SANATATE)
        Text118_Sum.CalcItem(stat.VENIT_NET)
        Text119_Sum.CalcItem(stat.DEDUCERI)
        Text120_Sum.CalcItem(stat.ALTE_SUME_IMPOZ)
        Text121_Sum.CalcItem(stat.VENIT_IMPOZABIL)
        Text122_Sum.CalcItem(stat.IMPOZIT)
        Text123_Sum.CalcItem(stat.AVANS)
        Text124_Sum.CalcItem(stat.DEBIT)
        Text125_Sum.CalcItem(stat.ALTE_RETINERI)
        Text126_Sum.CalcItem(stat.REST_PLATA)
        Text127_Sum.CalcItem(stat.CARD)
        Text185_Sum.CalcItem(stat.INDHRANA)
        Text110_Sum.CalcItem(stat.SNEIMP)
        Text172_Sum.CalcItem(stat.AJUTOR_DECES)
        Text150_Sum.CalcItem(stat.ORE_LUCRATE)
        Text157_Sum.CalcItem(stat.ZILE_LUCRATE)
        ' From here on the accumulators are the ones reset in Data1__BeginRender. Each must take
        ' the same expression as its group counterpart to keep the two levels consistent.
        Text95_Sum.CalcItem(stat.SUM_REALIZ)
        Text97_Sum.CalcItem(stat.S_SPOR_3)
        Text98_Sum.CalcItem(stat.S_SPOR_2)
        Text104_Sum.CalcItem(stat.S_ORESUP_100)
        Text105_Sum.CalcItem(stat.S_ORESUP_75)
        Text129_Sum.CalcItem(stat.SUMA_VECHIME)
        Text130_Sum.CalcItem(stat.S_ADAOS_BR)
        Text133_Sum.CalcItem(stat.BRUT_CO)
        Text135_Sum.CalcItem(stat.SUMA_ACORD)
        Text136_Sum.CalcItem(stat.BRUT)
        Text138_Sum.CalcItem(stat.PENSIE)
        Text139_Sum.CalcItem(stat.SANATATE)
        Text140_Sum.CalcItem(stat.VENIT_NET)
        Text141_Sum.CalcItem(stat.DEDUCERI)
        Text143_Sum.CalcItem(stat.VENIT_IMPOZABIL)
        Text144_Sum.CalcItem(stat.IMPOZIT)
        Text146_Sum.CalcItem(stat.DEBIT)
        Text147_Sum.CalcItem(stat.ALTE_RETINERI)
        Text149_Sum.CalcItem(stat.CARD)
        Text173_Sum.CalcItem(stat.AJUTOR_DECES)
        Text186_Sum.CalcItem(stat.INDHRANA)
        Text132_Sum.CalcItem(stat.SNEIMP)
        Text96_Sum.CalcItem(stat.S_SPOR_1)
        Text103_Sum.CalcItem(stat.S_SPOR_4)
        Text128_Sum.CalcItem(stat.S_ORESUP_ALT)
        ' This uses the same combined S_CM_U + S_CM_A value as Text109_Sum, so the group and Data1
        ' totals agree.
        Text131_Sum.CalcItem(stat.S_CM_U + stat.S_CM_A)
        Text134_Sum.CalcItem(stat.PRIMA)
        ' This pairs with Text115_Sum and uses the same SOMAJ + CCANG sum.
        Text137_Sum.CalcItem(stat.SOMAJ + stat.CCANG)
        Text142_Sum.CalcItem(stat.ALTE_SUME_IMPOZ)
        Text145_Sum.CalcItem(stat.AVANS)
        ' These three accumulators feed the Text148, Text160 and Text168 final-value functions
        ' defined above.
        Text148_Sum.CalcItem(stat.REST_PLATA)
        Text160_Sum.CalcItem(stat.ORE_LUCRATE)
        Text168_Sum.CalcItem(stat.ZILE_LUCRATE)
    End Sub

    ''' <summary>
    ''' Once the Lista_statWordsToEnd component finishes rendering, Text44's text is deferred to
    ''' Text44_GetValue_End, following the same delegate pattern as the band totals.
    ''' </summary>
    Sub Lista_statWordsToEnd__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text44.SetText(AddressOf Text44_GetValue_End)
    End Sub
End Class
