' Supplies the text for the report's total components, most of them sums over the Data1 band. Each
' total works as a pair: a GetValue handler writes a placeholder of the form #%#{Sum(Data1,...)}
' and sets StoreToPrinted so the rendered component keeps it. The matching _GetValue_End function
' then turns the figure gathered in that component's TextNNN_Sum object into text. It converts the
' figure to Decimal, passes it through CheckExcelValue with the sender, and applies the
' component's own TextFormat. A few handlers instead produce a fixed label or the text of a report
' variable.
Imports Stimulsoft.Controls
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components

Partial Public Class Lista_stat
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Produces the final text for Text125 from Text125_Sum. GetValue returns Object, so
    ''' StiReport.ChangeType brings it to Decimal before CDec. If the conversion yields Nothing,
    ''' CDec gives 0, so an empty total prints as a formatted zero.
    ''' </summary>
    Public Function Text125_GetValue_End(ByVal sender As StiComponent) As String

        ' The display format comes from Text125.TextFormat, so decimals or separators for this
        ' total are changed on the component, not here. Every _End function below uses this same
        ' expression with its own component and _Sum object.
        Return Text125.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text125_Sum.GetValue, GetType(Decimal), True))))
    End Function
    ''' <summary>
    ''' Handler for the component's GetValue event; whatever is put in e.Value becomes the
    ''' component's text for that render.
    ''' </summary>
    Public Sub Text126__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Sum(Data1, ...) adds stat.REST_PLATA over the rows of the Data1 band. The #%# prefix
        ' marks the text as a placeholder to be resolved later, not as literal output.
        e.Value = "#%#{Sum(Data1,stat.REST_PLATA)}"
        ' Without StoreToPrinted the placeholder is not kept on the rendered component, so
        ' Text126_GetValue_End would have no stored text to replace.
        e.StoreToPrinted = True
    End Sub
    Public Function Text126_GetValue_End(ByVal sender As StiComponent) As String

        ' Same conversion chain as Text125: Text126_Sum's value is made Decimal, checked by
        ' CheckExcelValue, then formatted by Text126.TextFormat.
        Return Text126.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text126_Sum.GetValue, GetType(Decimal), True))))

    End Function
    Public Sub Text127__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' stat.CARD is also summed by Text149, so two components show the same figure. If they are
        ' meant to agree, change both expressions together.
        e.Value = "#%#{Sum(Data1,stat.CARD)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text127_GetValue_End(ByVal sender As StiComponent) As String
        Return Text127.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text127_Sum.GetValue, GetType(Decimal), True))))

    End Function

    Public Sub Text153__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Wraps the text of Line in parentheses, e.g. a value rendered as 12 shows as (12).
        ' StoreToPrinted is not set because nothing is aggregated, so the text is fixed when the
        ' component renders.
        e.Value = "(" + ToString(sender, Line, True) + ")"
    End Sub

    Public Sub Text185__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' stat.INDHRANA is summed here and again by Text186, each with its own _Sum object and
        ' format.
        e.Value = "#%#{Sum(Data1,stat.INDHRANA)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text185_GetValue_End(ByVal sender As StiComponent) As String
        Return Text185.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text185_Sum.GetValue, GetType(Decimal), True))))

    End Function
    Public Sub Text110__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' stat.SNEIMP is also summed by Text132; the two totals are computed separately and only
        ' agree while both expressions stay identical.
        e.Value = "#%#{Sum(Data1,stat.SNEIMP)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text110_GetValue_End(ByVal sender As StiComponent) As String

        Return Text110.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text110_Sum.GetValue, GetType(Decimal), True))))

    End Function
    Public Sub Text172__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Same aggregate as Text173__GetValue; both components show the total of
        ' stat.AJUTOR_DECES.
        e.Value = "#%#{Sum(Data1,stat.AJUTOR_DECES)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text172_GetValue_End(ByVal sender As StiComponent) As String

        Return Text172.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text172_Sum.GetValue, GetType(Decimal), True))))

    End Function
    Public Sub Text150__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' This count-like column goes through the same Decimal conversion as the money columns.
        ' Whether it shows decimals depends only on Text150.TextFormat.
        e.Value = "#%#{Sum(Data1,stat.ORE_LUCRATE)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text150_GetValue_End(ByVal sender As StiComponent) As String

        Return Text150.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text150_Sum.GetValue, GetType(Decimal), True))))

    End Function
    Public Sub Text157__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Like ORE_LUCRATE, stat.ZILE_LUCRATE is summed as a Decimal, so its display is controlled
        ' by Text157.TextFormat.
        e.Value = "#%#{Sum(Data1,stat.ZILE_LUCRATE)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text157_GetValue_End(ByVal sender As StiComponent) As String

        Return Text157.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text157_Sum.GetValue, GetType(Decimal), True))))
    End Function
    Public Sub Text43__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Fixed label with no aggregate, so it needs neither StoreToPrinted nor an _End function.
        e.Value = "TOTAL GENERAL"
    End Sub
    Public Sub Text95__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,stat.SUM_REALIZ)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text95_GetValue_End(ByVal sender As StiComponent) As String

        Return Text95.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text95_Sum.GetValue, GetType(Decimal), True))))
    End Function
    Public Sub Text97__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Component numbers do not follow the column suffixes. Text96 holds S_SPOR_1, Text98 holds
        ' S_SPOR_2, Text97 holds S_SPOR_3 and Text103 holds S_SPOR_4, so check the expression, not
        ' the component name, before editing.
        e.Value = "#%#{Sum(Data1,stat.S_SPOR_3)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text97_GetValue_End(ByVal sender As StiComponent) As String

        Return Text97.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text97_Sum.GetValue, GetType(Decimal), True))))

    End Function
    Public Sub Text98__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Sums stat.S_SPOR_2, although the component number is higher than that of the S_SPOR_3
        ' total.
        e.Value = "#%#{Sum(Data1,stat.S_SPOR_2)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text98_GetValue_End(ByVal sender As StiComponent) As String

        Return Text98.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text98_Sum.GetValue, GetType(Decimal), True))))

    End Function
    Public Sub Text104__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' One of three overtime-style totals: S_ORESUP_100 here, S_ORESUP_75 in Text105 and
        ' S_ORESUP_ALT in Text128. Each has its own _Sum object.
        e.Value = "#%#{Sum(Data1,stat.S_ORESUP_100)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text104_GetValue_End(ByVal sender As StiComponent) As String

        ' Formatting goes through Text104.TextFormat, independent of the other S_ORESUP totals.
        Return Text104.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text104_Sum.GetValue, GetType(Decimal), True))))

    End Function
    Public Sub Text105__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,stat.S_ORESUP_75)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text105_GetValue_End(ByVal sender As StiComponent) As String

        Return Text105.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text105_Sum.GetValue, GetType(Decimal), True))))

    End Function
    Public Sub Text129__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,stat.SUMA_VECHIME)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text129_GetValue_End(ByVal sender As StiComponent) As String

        Return Text129.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text129_Sum.GetValue, GetType(Decimal), True))))

    End Function
    Public Sub Text130__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,stat.S_ADAOS_BR)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text130_GetValue_End(ByVal sender As StiComponent) As String

        Return Text130.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text130_Sum.GetValue, GetType(Decimal), True))))

    End Function
    Public Sub Text133__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Text133 totals stat.BRUT_CO and Text136 totals stat.BRUT; the two columns are kept in
        ' separate components and are never added together in this class.
        e.Value = "#%#{Sum(Data1,stat.BRUT_CO)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text133_GetValue_End(ByVal sender As StiComponent) As String

        Return Text133.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text133_Sum.GetValue, GetType(Decimal), True))))

    End Function
    Public Sub Text135__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,stat.SUMA_ACORD)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text135_GetValue_End(ByVal sender As StiComponent) As String

        Return Text135.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text135_Sum.GetValue, GetType(Decimal), True))))

    End Function
    Public Sub Text136__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Plain column total of stat.BRUT; the Decimal conversion in Text136_GetValue_End applies
        ' to it like every other sum.
        e.Value = "#%#{Sum(Data1,stat.BRUT)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text136_GetValue_End(ByVal sender As StiComponent) As String

        Return Text136.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text136_Sum.GetValue, GetType(Decimal), True))))
    End Function
    Public Sub Text138__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,stat.PENSIE)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text138_GetValue_End(ByVal sender As StiComponent) As String

        Return Text138.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text138_Sum.GetValue, GetType(Decimal), True))))
    End Function
    Public Sub Text139__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,stat.SANATATE)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text139_GetValue_End(ByVal sender As StiComponent) As String

        Return Text139.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text139_Sum.GetValue, GetType(Decimal), True))))

    End Function
    Public Sub Text140__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,stat.VENIT_NET)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text140_GetValue_End(ByVal sender As StiComponent) As String

        Return Text140.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text140_Sum.GetValue, GetType(Decimal), True))))

    End Function
    Public Sub Text141__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,stat.DEDUCERI)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text141_GetValue_End(ByVal sender As StiComponent) As String

        Return Text141.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text141_Sum.GetValue, GetType(Decimal), True))))

    End Function
    Public Sub Text143__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,stat.VENIT_IMPOZABIL)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text143_GetValue_End(ByVal sender As StiComponent) As String

        Return Text143.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text143_Sum.GetValue, GetType(Decimal), True))))

    End Function
    Public Sub Text144__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The total is the sum of the per-row stat.IMPOZIT values, not a figure recomputed from
        ' the summed income columns.
        e.Value = "#%#{Sum(Data1,stat.IMPOZIT)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text144_GetValue_End(ByVal sender As StiComponent) As String

        Return Text144.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text144_Sum.GetValue, GetType(Decimal), True))))

    End Function
    Public Sub Text146__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,stat.DEBIT)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text146_GetValue_End(ByVal sender As StiComponent) As String

        Return Text146.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text146_Sum.GetValue, GetType(Decimal), True))))

    End Function
    Public Sub Text147__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,stat.ALTE_RETINERI)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text147_GetValue_End(ByVal sender As StiComponent) As String

        Return Text147.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text147_Sum.GetValue, GetType(Decimal), True))))

    End Function
    Public Sub Text149__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Repeats the stat.CARD aggregate of Text127; Text149_Sum accumulates it separately, so
        ' both show the same number only while the expressions match.
        e.Value = "#%#{Sum(Data1,stat.CARD)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text149_GetValue_End(ByVal sender As StiComponent) As String

        Return Text149.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text149_Sum.GetValue, GetType(Decimal), True))))

    End Function

    Public Sub Text152__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Same pattern as Text153 but for LineThrough: its text form, produced by ToString with
        ' the sender and True, is shown between parentheses.
        e.Value = "(" + ToString(sender, LineThrough, True) + ")"
    End Sub

    Public Sub Text154__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The text of wSemnat1 is shown as is, without parentheses and without StoreToPrinted,
        ' because no total is involved.
        e.Value = ToString(sender, wSemnat1, True)
    End Sub

    Public Sub Text155__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Same as Text154 for wSemnat2; each of the four wSemnat values has its own component.
        e.Value = ToString(sender, wSemnat2, True)
    End Sub

    Public Sub Text156__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wSemnat3, True)
    End Sub

    Public Sub Text173__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Second total of stat.AJUTOR_DECES, alongside Text172. The results come from different
        ' _Sum objects and formats.
        e.Value = "#%#{Sum(Data1,stat.AJUTOR_DECES)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text173_GetValue_End(ByVal sender As StiComponent) As String

        Return Text173.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text173_Sum.GetValue, GetType(Decimal), True))))

    End Function

    Public Sub Text178__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Shows wSemnat4 the same way as wSemnat1 through wSemnat3.
        e.Value = ToString(sender, wSemnat4, True)
    End Sub

    Public Sub Text186__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Duplicate of the Text185 aggregate over stat.INDHRANA.
        e.Value = "#%#{Sum(Data1,stat.INDHRANA)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text186_GetValue_End(ByVal sender As StiComponent) As String

        Return Text186.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text186_Sum.GetValue, GetType(Decimal), True))))
    End Function

    Public Sub Text132__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Duplicate of the Text110 aggregate over stat.SNEIMP.
        e.Value = "#%#{Sum(Data1,stat.SNEIMP)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text132_GetValue_End(ByVal sender As StiComponent) As String

        Return Text132.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text132_Sum.GetValue, GetType(Decimal), True))))

    End Function

    Public Sub Text96__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,stat.S_SPOR_1)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text96_GetValue_End(ByVal sender As StiComponent) As String

        Return Text96.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text96_Sum.GetValue, GetType(Decimal), True))))

    End Function

    Public Sub Text103__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,stat.S_SPOR_4)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text103_GetValue_End(ByVal sender As StiComponent) As String

        Return Text103.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text103_Sum.GetValue, GetType(Decimal), True))))

    End Function

    Public Sub Text128__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Third S_ORESUP total, beside S_ORESUP_100 and S_ORESUP_75.
        e.Value = "#%#{Sum(Data1,stat.S_ORESUP_ALT)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text128_GetValue_End(ByVal sender As StiComponent) As String

        Return Text128.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text128_Sum.GetValue, GetType(Decimal), True))))

    End Function

    Public Sub Text131__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The addition happens per row inside Sum, so one total covers both columns. For rows
        ' where (S_CM_U, S_CM_A) are (10, 5) and (3, 2), the row values are 15 and 5, so the
        ' component shows 20. This is the same result as summing each column and adding the two
        ' results.
        e.Value = "#%#{Sum(Data1,stat.S_CM_U+stat.S_CM_A)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text131_GetValue_End(ByVal sender As StiComponent) As String

        ' A single _Sum object holds the combined figure; the two columns are never available
        ' separately here.
        Return Text131.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text131_Sum.GetValue, GetType(Decimal), True))))

    End Function

    Public Sub Text134__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,stat.PRIMA)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text134_GetValue_End(ByVal sender As StiComponent) As String

        Return Text134.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text134_Sum.GetValue, GetType(Decimal), True))))

    End Function

    Public Sub Text137__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Combines stat.SOMAJ and stat.CCANG per row before summing. Rows with (SOMAJ, CCANG) of
        ' (7, 3) and (2, 1) give 10 and 3, so the total is 13.
        e.Value = "#%#{Sum(Data1,stat.SOMAJ+stat.CCANG)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text137_GetValue_End(ByVal sender As StiComponent) As String

        Return Text137.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text137_Sum.GetValue, GetType(Decimal), True))))

    End Function

    Public Sub Text142__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Total of stat.ALTE_SUME_IMPOZ, formatted by Text142.TextFormat in its _End function.
        e.Value = "#%#{Sum(Data1,stat.ALTE_SUME_IMPOZ)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text142_GetValue_End(ByVal sender As StiComponent) As String

        Return Text142.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text142_Sum.GetValue, GetType(Decimal), True))))

    End Function

    Public Sub Text145__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Sums stat.AVANS over the Data1 rows, like the other single-column totals.
        e.Value = "#%#{Sum(Data1,stat.AVANS)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text145_GetValue_End(ByVal sender As StiComponent) As String

        Return Text145.TextFormat.Format(CheckExcelValue(sender, CDec(StiReport.ChangeType(Text145_Sum.GetValue, GetType(Decimal), True))))

    End Function
    Public Sub Text148__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Same expression as Text126__GetValue; stat.REST_PLATA is summed for this component too,
        ' and StoreToPrinted keeps the placeholder for later resolution.
        e.Value = "#%#{Sum(Data1,stat.REST_PLATA)}"
        e.StoreToPrinted = True
    End Sub

End Class
