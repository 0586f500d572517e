' Accumulates per-row stock figures into running sums while the Data1 band renders, then binds
' several text components to end-of-render value callbacks once rendering finishes.
' Data1__Rendering has to run for every row before Data1__EndRender, or the bound totals will not
' reflect all the data.
Option Explicit On
Option Infer Off
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Dictionary

Partial Public Class Lista_stoc
  Inherits StiReport

  ''' <summary>
  ''' Each of seven row values is fed into three separate accumulators. Money amounts are rounded to
  ''' two decimals per row, so a total is the sum of rounded row amounts rather than the rounded raw
  ''' sum.
  ''' </summary>
  Public Sub Data1__Rendering(sender As Object, e As EventArgs)
    Text48_Sum.CalcItem(Math.Round(stoc.INTRARE * stoc.PRET_I, 2))
    Text49_Sum.CalcItem(Math.Round(stoc.IESIRE * stoc.PRET_EA, 2))
    ' Subtracting INTRARE from CANT and adding IESIRE back gives, for CANT 10, INTRARE 4 and
    ' IESIRE 1, a quantity of 7, which is then priced at PRET_I.
    Text65_Sum.CalcItem(Math.Round((stoc.CANT - stoc.INTRARE + stoc.IESIRE) * stoc.PRET_I, 2))
    Text43_Sum.CalcItem(stoc.INTRARE)
    Text68_Sum.CalcItem(stoc.IESIRE)
    Text71_Sum.CalcItem(stoc.CANT)
    Text75_Sum.CalcItem(stoc.CANT - stoc.INTRARE + stoc.IESIRE)
    Text50_Sum.CalcItem(Math.Round(stoc.INTRARE * stoc.PRET_I, 2))
    Text51_Sum.CalcItem(Math.Round(stoc.IESIRE * stoc.PRET_EA, 2))
    Text66_Sum.CalcItem(Math.Round((stoc.CANT - stoc.INTRARE + stoc.IESIRE) * stoc.PRET_I, 2))
    Text60_Sum.CalcItem(stoc.INTRARE)
    Text69_Sum.CalcItem(stoc.IESIRE)
    Text72_Sum.CalcItem(stoc.CANT)
    Text76_Sum.CalcItem(stoc.CANT - stoc.INTRARE + stoc.IESIRE)
    Text52_Sum.CalcItem(Math.Round(stoc.INTRARE * stoc.PRET_I, 2))
    Text53_Sum.CalcItem(Math.Round(stoc.IESIRE * stoc.PRET_EA, 2))
    Text67_Sum.CalcItem(Math.Round((stoc.CANT - stoc.INTRARE + stoc.IESIRE) * stoc.PRET_I, 2))
    Text63_Sum.CalcItem(stoc.INTRARE)
    Text70_Sum.CalcItem(stoc.IESIRE)
    Text73_Sum.CalcItem(stoc.CANT)
    Text74_Sum.CalcItem(stoc.CANT - stoc.INTRARE + stoc.IESIRE)
  End Sub

  ''' <summary>
  ''' These seven components match the third set of accumulators, and their text comes from the _End
  ''' delegates once the band has finished.
  ''' </summary>
  Public Sub Data1__EndRender(sender As Object, e As EventArgs)
    Text52.SetText(New StiGetValue(AddressOf Text52_GetValue_End))
    Text53.SetText(New StiGetValue(AddressOf Text53_GetValue_End))
    Text67.SetText(New StiGetValue(AddressOf Text67_GetValue_End))
    Text63.SetText(New StiGetValue(AddressOf Text63_GetValue_End))
    Text70.SetText(New StiGetValue(AddressOf Text70_GetValue_End))
    Text73.SetText(New StiGetValue(AddressOf Text73_GetValue_End))
    Text74.SetText(New StiGetValue(AddressOf Text74_GetValue_End))
  End Sub

  ''' <summary>
  ''' Text44 likewise gets its text from an end-of-render callback.
  ''' </summary>
  Public Sub Lista_stocWordsToEnd__EndRender(sender As Object, e As EventArgs)
    Text44.SetText(New StiGetValue(AddressOf Text44_GetValue_End))
  End Sub

End Class
