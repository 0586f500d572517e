' Builds a Stimulsoft report that prints a paged table of employees beneath a title block and a
' fixed row of column headers. Each visible cell gets its text from a GetValue handler here. Title
' handlers read public string fields that the caller fills in. Header handlers return constant
' Romanian labels, and the Data1 row handlers format the wtbl record currently being printed.
' Several row handlers blank out dates whose year is 9998 and turn a numeric flag into DA or NU.
' The footer page counter is built in two steps: a placeholder is stored during rendering, and the
' end-render handler later swaps in the final text.
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components

Partial Public Class Lista_persoane
    Inherits Stimulsoft.Report.StiReport

    Public var_lunaRO As String
    Public var_an As String
    ''' <summary>
    ''' Caller-supplied header values: var_densoc is printed as-is by Text46, and var_cf follows the
    ''' "Cod fiscal : " label in Text47, so both must be assigned before the report is rendered.
    ''' </summary>
    Public var_densoc As String
    Public var_cf As String

    ''' <summary>
    ''' Title text printed by Text27; like the fields above it is read at render time, so changing
    ''' it after rendering has no effect on pages already built.
    ''' </summary>
    Public wRTitle As String

    ''' <summary>
    ''' Layout components are declared as fields so that handlers can reach them directly, for
    ''' example Text23.TextFormat or Text50.SetText; each Text field's GetValue handler below
    ''' carries its name.
    ''' </summary>
    Public Page1 As Stimulsoft.Report.Components.StiPage
    Public ReportTitle1 As Stimulsoft.Report.Components.StiReportTitleBand
    Public Text46 As Stimulsoft.Report.Components.StiText
    Public Text27 As Stimulsoft.Report.Components.StiText
    Public Text47 As Stimulsoft.Report.Components.StiText
    Public PageFooter1 As Stimulsoft.Report.Components.StiPageFooterBand
    Public Text50 As Stimulsoft.Report.Components.StiText
    Public Text51 As Stimulsoft.Report.Components.StiText
    Public PageHeaderBand1 As Stimulsoft.Report.Components.StiPageHeaderBand
    Public Text3 As Stimulsoft.Report.Components.StiText
    Public Text5 As Stimulsoft.Report.Components.StiText
    Public Text13 As Stimulsoft.Report.Components.StiText
    Public Text14 As Stimulsoft.Report.Components.StiText
    Public Text4 As Stimulsoft.Report.Components.StiText
    Public Text6 As Stimulsoft.Report.Components.StiText
    Public Text7 As Stimulsoft.Report.Components.StiText
    Public Text8 As Stimulsoft.Report.Components.StiText
    Public Text10 As Stimulsoft.Report.Components.StiText
    Public Text9 As Stimulsoft.Report.Components.StiText
    Public Text11 As Stimulsoft.Report.Components.StiText
    Public Text12 As Stimulsoft.Report.Components.StiText
    Public Text16 As Stimulsoft.Report.Components.StiText
    Public Text18 As Stimulsoft.Report.Components.StiText
    Public Text19 As Stimulsoft.Report.Components.StiText
    Public Text2 As Stimulsoft.Report.Components.StiText
    Public Text37 As Stimulsoft.Report.Components.StiText
    Public Text15 As Stimulsoft.Report.Components.StiText
    Public Text38 As Stimulsoft.Report.Components.StiText
    Public Text39 As Stimulsoft.Report.Components.StiText
    Public HorizontalLine1 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive1 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive1 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive2 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive2 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive4 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive4 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive6 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive6 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive8 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive8 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive12 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive12 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive13 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive13 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLine2 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLine5 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive3 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive3 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive7 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive7 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive5 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive5 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive10 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive10 As Stimulsoft.Report.Components.StiEndPointPrimitive
    ''' <summary>
    ''' Data1 is the repeating band; its cells Text26 through Text41 are filled by handlers that
    ''' read the wtbl record currently being printed.
    ''' </summary>
    Public Data1 As Stimulsoft.Report.Components.StiDataBand
    Public Text26 As Stimulsoft.Report.Components.StiText
    Public Text1 As Stimulsoft.Report.Components.StiText
    Public Text17 As Stimulsoft.Report.Components.StiText
    Public Text20 As Stimulsoft.Report.Components.StiText
    Public Text21 As Stimulsoft.Report.Components.StiText
    Public Text22 As Stimulsoft.Report.Components.StiText
    Public Text23 As Stimulsoft.Report.Components.StiText
    Public Text24 As Stimulsoft.Report.Components.StiText
    Public Text25 As Stimulsoft.Report.Components.StiText
    Public Text28 As Stimulsoft.Report.Components.StiText
    Public Text29 As Stimulsoft.Report.Components.StiText
    Public Text30 As Stimulsoft.Report.Components.StiText
    Public Text32 As Stimulsoft.Report.Components.StiText
    Public Text33 As Stimulsoft.Report.Components.StiText
    Public Text34 As Stimulsoft.Report.Components.StiText
    Public Text35 As Stimulsoft.Report.Components.StiText
    Public Text36 As Stimulsoft.Report.Components.StiText
    Public Text31 As Stimulsoft.Report.Components.StiText
    Public Text40 As Stimulsoft.Report.Components.StiText
    Public Text41 As Stimulsoft.Report.Components.StiText
    Public EndPointPrimitive15 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive16 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive18 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive20 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive22 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive25 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLine3 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public EndPointPrimitive14 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive9 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive14 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive15 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive16 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive18 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive20 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive22 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive25 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive9 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive11 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive11 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public VerticalLine1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine4 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine6 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine8 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine12 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine13 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine14 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine15 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine16 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine18 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine20 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine22 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine25 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine3 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine7 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive3 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive4 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public Page1_Watermark As Stimulsoft.Report.Components.StiWatermark
    Public Lista_salariati_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings
    ''' <summary>
    ''' Typed data source whose column properties (NUME, MARCA, CNP, SALARIU, the dates and so on)
    ''' reflect the current record, so the row handlers only give meaningful values while Data1 is
    ''' printing.
    ''' </summary>
    Public wtbl As wtblDataSource

    Public Sub New()
        Me.InitializeComponent()
    End Sub

    ''' <summary>
    ''' Title cell: var_densoc is passed through the report's ToString helper without any added
    ''' label.
    ''' </summary>
    Public Sub Text46__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_densoc, True)
    End Sub

    Public Sub Text27__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wRTitle, True)
    End Sub

    ''' <summary>
    ''' Prefixes the fixed label, so an empty var_cf still prints "Cod fiscal : " on its own.
    ''' </summary>
    Public Sub Text47__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cod fiscal : " & ToString(sender, var_cf, True)
    End Sub

    ''' <summary>
    ''' The stored text is only a placeholder, and StoreToPrinted keeps it on each rendered page so
    ''' it can be replaced later; the final "pagina N din M" text comes from Text50_GetValue_End
    ''' once rendering ends and the total page count is final.
    ''' </summary>
    Public Sub Text50__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#pagina {PageNumber} din {TotalPageCount}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Final footer text for one page, for example "pagina 2 din 5" on the second of five pages; it
    ''' reads PageNumber and TotalPageCount, so it only gives correct totals when evaluated after
    ''' rendering.
    ''' </summary>
    Public Function Text50_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Text50_GetValue_End = "pagina " & ToString(sender, PageNumber, True) & " din " & ToString(sender, TotalPageCount, True)
    End Function

    ''' <summary>
    ''' Constant footer string, returned unchanged on every page.
    ''' </summary>
    Public Sub Text51__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "(c) Example Co          www.example-co.example"
    End Sub

    ''' <summary>
    ''' From here to Text39 the handlers return fixed column labels that don't depend on data, so
    ''' renaming a column means editing only the matching handler.
    ''' </summary>
    Public Sub Text3__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Nr.Crt."
    End Sub

    Public Sub Text5__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Nume si prenume"
    End Sub

    ''' <summary>
    ''' The trailing vbCrLf adds an empty second line inside the header cell.
    ''' </summary>
    Public Sub Text13__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "CNP" & vbCrLf
    End Sub

    Public Sub Text14__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Functie"
    End Sub

    Public Sub Text4__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Marca"
    End Sub

    Public Sub Text6__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Unitatea de lucru"
    End Sub

    Public Sub Text7__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Data angajarii"
    End Sub

    Public Sub Text8__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Data lichidarii"
    End Sub

    Public Sub Text10__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Sal Incadrare"
    End Sub

    Public Sub Text9__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Tip angajare"
    End Sub

    Public Sub Text11__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Norma"
    End Sub

    ''' <summary>
    ''' Header for Text30, which prints years and months separated by a slash.
    ''' </summary>
    Public Sub Text12__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Ani/luni vech."
    End Sub

    ''' <summary>
    ''' Header for Text32, whose cells show only DA or NU.
    ''' </summary>
    Public Sub Text16__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Fc.baza"
    End Sub

    Public Sub Text18__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Nr.P.Int."
    End Sub

    Public Sub Text19__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Informatii contract angajare"
    End Sub

    Public Sub Text2__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Contract pana la"
    End Sub

    Public Sub Text37__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Suspendat pana la"
    End Sub

    Public Sub Text15__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Data nasterii"
    End Sub

    ''' <summary>
    ''' Text38 and Text39 label the insurance start and end columns, filled by Text40 and Text41.
    ''' </summary>
    Public Sub Text38__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Asigurat de la"
    End Sub

    Public Sub Text39__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "pana la"
    End Sub

    ''' <summary>
    ''' First data cell: the employee name from the current wtbl record.
    ''' </summary>
    Public Sub Text26__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.NUME, True)
    End Sub

    ''' <summary>
    ''' Line is the report's running row counter for the band, so the third printed record shows
    ''' "3.".
    ''' </summary>
    Public Sub Text1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Line, True) & "."
    End Sub

    Public Sub Text17__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.MARCA, True)
    End Sub

    Public Sub Text20__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.DEN_SUBUNIT, True)
    End Sub

    Public Sub Text21__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.CNP, True)
    End Sub

    Public Sub Text22__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.FUNCTIE, True)
    End Sub

    ''' <summary>
    ''' The value goes through CheckExcelValue and then through Text23's own TextFormat, so the
    ''' displayed date pattern is controlled by that component's format setting rather than here.
    ''' </summary>
    Public Sub Text23__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text23.TextFormat.Format(CheckExcelValue(sender, wtbl.DATA_ANG))
    End Sub

    ''' <summary>
    ''' A DATA_LICH equal to 31/12/9998 prints as an empty cell; any other value is shown with
    ''' DateTime.ToString, so it uses the current culture's default pattern instead of a TextFormat.
    ''' IIf evaluates both branches, so DATA_LICH.ToString runs even when the blank is chosen.
    ''' </summary>
    Public Sub Text24__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIf(wtbl.DATA_LICH = CDate("31/12/9998"), "", wtbl.DATA_LICH.ToString), True)
    End Sub

    ''' <summary>
    ''' The salary is formatted through Text25's TextFormat after CheckExcelValue, so number
    ''' formatting such as decimals and separators comes from the component's settings.
    ''' </summary>
    Public Sub Text25__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text25.TextFormat.Format(CheckExcelValue(sender, wtbl.SALARIU))
    End Sub

    Public Sub Text28__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.DENTIPANG, True)
    End Sub

    ''' <summary>
    ''' The norm value is printed without a format, exactly as ToString renders the wtbl value.
    ''' </summary>
    Public Sub Text29__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.NORMAZI, True)
    End Sub

    ''' <summary>
    ''' Joins years and months with a padded slash; for example VEC_ANI 5 and VEC_LUNI 3 give "5  /
    ''' 3".
    ''' </summary>
    Public Sub Text30__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.VEC_ANI, True) & "  /  " & ToString(sender, wtbl.VEC_LUNI, True)
    End Sub

    ''' <summary>
    ''' Any FUNCBAZA above zero prints "DA"; zero or a negative value prints "NU". For example, 1
    ''' gives DA and 0 gives NU.
    ''' </summary>
    Public Sub Text32__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIf(wtbl.FUNCBAZA > 0, "DA", "NU"), True)
    End Sub

    ''' <summary>
    ''' Printed as the raw wtbl value, with no formatting applied.
    ''' </summary>
    Public Sub Text33__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.NRPERS_INT, True)
    End Sub

    Public Sub Text34__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.INF_CONTRACT, True)
    End Sub

    ''' <summary>
    ''' The check is on the year only, so any expiry date in year 9998 prints blank, not just 31
    ''' Dec. For example, 15/03/2025 has year 2025, which is not 9998, so the date is passed to
    ''' ToString, while 31/12/9998 yields "". The IIf result is an Object holding either a Date or a
    ''' String.
    ''' </summary>
    Public Sub Text35__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIf(wtbl.DATA_EXPIR_CT.Year <> 9998, wtbl.DATA_EXPIR_CT, ""), True)
    End Sub

    ''' <summary>
    ''' Same year-9998 rule as Text35, applied to the suspension end date.
    ''' </summary>
    Public Sub Text36__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIf(wtbl.DATA_SF_SUSPEND.Year <> 9998, wtbl.DATA_SF_SUSPEND, ""), True)
    End Sub

    ''' <summary>
    ''' Birth date, formatted through Text31's TextFormat after CheckExcelValue, in the same way as
    ''' Text23.
    ''' </summary>
    Public Sub Text31__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text31.TextFormat.Format(CheckExcelValue(sender, wtbl.DATA_NAST))
    End Sub

    ''' <summary>
    ''' Insurance start date, formatted through Text40's TextFormat and without the year-9998
    ''' blanking that Text41 applies to the matching end date.
    ''' </summary>
    Public Sub Text40__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text40.TextFormat.Format(CheckExcelValue(sender, wtbl.DATAASIGI))
    End Sub

    ''' <summary>
    ''' Insurance end date: a year of 9998 gives an empty cell, and any other year prints the date
    ''' through ToString with no TextFormat.
    ''' </summary>
    Public Sub Text41__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIf(wtbl.DATAASIGE.Year <> 9998, wtbl.DATAASIGE, ""), True)
    End Sub

    ''' <summary>
    ''' Runs when rendering ends and points Text50 at Text50_GetValue_End, which replaces the stored
    ''' placeholder so each page shows its own number and the final page total.
    ''' </summary>
    Public Sub Lista_salariatiWordsToEnd__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text50.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Me.Text50_GetValue_End))
    End Sub

End Class
