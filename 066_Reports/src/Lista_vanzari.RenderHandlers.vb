' Handlers for a Stimulsoft report that keep per-group running totals of sales rows. When a group
' header starts rendering, its accumulators are reset and its total fields are blanked. Each
' rendered Data1 row then feeds those accumulators. When the header finishes rendering, each total
' field is bound to a callback that supplies its text later.
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports System.Windows.Forms
Imports System.ComponentModel
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Styles
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.Drawing
Imports Stimulsoft.Report.CrossTab
Imports Stimulsoft.Report.Func
Imports Stimulsoft.Report.Engine
Imports Stimulsoft.Report.Dictionary
Imports Stimulsoft.Report.Events

Partial Public Class Lista_vanzari
    Inherits Stimulsoft.Report.StiReport

#Region " StiReport Designer generated code - do not modify"
#End Region


    Public Sub Text4__GetValue(ByVal sender As System.Object, ByVal e As StiGetValueEventArgs)
        e.Value = "Total materii+materiale:"
    End Sub


    ''' <summary>
    ''' Resetting here means Text29 only counts rows from the current group, not earlier ones.
    ''' </summary>
    Public Sub GroupHeader3__BeginRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Text29_Sum.Init()
        CType(Text29, StiSimpleText).TextValue = ""
    End Sub

    ''' <summary>
    ''' Binding the text at end render lets the value come from a callback once the group's rows
    ''' have been added.
    ''' </summary>
    Public Sub GroupHeader3__EndRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CType(Text29, StiSimpleText).SetText(New StiGetValue(AddressOf Text29_GetValue_End))
    End Sub

    Public Sub GroupHeader2__BeginRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Text37_Sum.Init()
        CType(Text37, StiSimpleText).TextValue = ""

        Text38_Sum.Init()
        CType(Text38, StiSimpleText).TextValue = ""
    End Sub

    Public Sub GroupHeader2__EndRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CType(Text37, StiSimpleText).SetText(New StiGetValue(AddressOf Text37_GetValue_End))
        CType(Text38, StiSimpleText).SetText(New StiGetValue(AddressOf Text38_GetValue_End))
    End Sub

    Public Sub Data1__Rendering(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Each amount is rounded before it is summed. For example, 2.5 × 1.333 = 3.3325 is added
        ' as 3.33.
        Text29_Sum.CalcItem(System.Math.Round((tbl1.CANT_PROD_COMP * tbl1.PRET_I), 2))
        Text37_Sum.CalcItem(System.Math.Round((tbl1.CANT_PROD_COMP * tbl1.PRET_I), 2))
        ' Quantities are summed without rounding.
        Text38_Sum.CalcItem(tbl1.CANT_PROD_COMP)
    End Sub


    Public Sub Lista_raport_productieWordsToEnd__EndRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CType(Text44, StiSimpleText).SetText(New StiGetValue(AddressOf Text44_GetValue_End))
    End Sub

End Class
