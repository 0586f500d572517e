' Builds the per-row cells and the footer totals of a Stimulsoft report band named Data1, reading
' each value from the current `wtbl` row. The Conditions handlers restyle and disable cells
' depending on `TIP` and `TI`, and one panel handler does the reverse for `LATOTNEEX`. The
' GetValue handlers format a row field with the cell's `TextFormat` after `CheckExcelValue`.
' `Data1_Rendering` keeps two running totals in the shared fields `wTotNeexB` and `wTotNeexT`,
' which `Text109` and `Text110` print directly. The other totals come in pairs: `GetValue` emits a
' deferred `Sum` placeholder, and the matching `_GetValue_End` function turns the finished
' aggregate into text.
Imports System.Drawing
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components

Partial Public Class Jurnal_cumparari
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' When the current row's `TIP` is 1, the cell gets black Arial 8 text, a transparent fill and
    ''' no border, and is then disabled. For any other `TIP` value the designer's styling is left
    ''' untouched.
    ''' </summary>
    Private Sub Text78_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If wtbl.TIP = 1 Then
            ' Each `CType` requires the sender to implement the matching Stimulsoft interface; a
            ' sender lacking one throws `InvalidCastException` before the later properties are
            ' set.
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Black)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Formats the row's `TXINV1_T` with this cell's own `TextFormat` after `CheckExcelValue` has
    ''' processed it for the sender; `Text79` through `Text121` below repeat this pattern with a
    ''' different field each.
    ''' </summary>
    Public Sub Text78__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text78.TextFormat.Format(CheckExcelValue(sender, wtbl.TXINV1_T))
    End Sub

    ''' <summary>
    ''' Same rule as `Text78_Conditions`: a row with `TIP` 1 disables this cell, which shows
    ''' `TXINV2_B`.
    ''' </summary>
    Private Sub Text79_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If wtbl.TIP = 1 Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Black)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Value for the cell hidden by `Text79_Conditions`; it is formatted for every row, but only
    ''' displayed where `TIP` is not 1.
    ''' </summary>
    Public Sub Text79__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text79.TextFormat.Format(CheckExcelValue(sender, wtbl.TXINV2_B))
    End Sub
    ''' <summary>
    ''' Applies the `TIP` = 1 disable rule to the `TXINV2_T` cell.
    ''' </summary>
    Private Sub Text80_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If wtbl.TIP = 1 Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Black)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' `TXINV2_T` for this row; `Text87` sums the same field over `TIP` = 0 rows.
    ''' </summary>
    Public Sub Text80__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text80.TextFormat.Format(CheckExcelValue(sender, wtbl.TXINV2_T))
    End Sub

    ''' <summary>
    ''' Applies the `TIP` = 1 disable rule to the `INTRACOM_NEIMP` cell.
    ''' </summary>
    Private Sub Text88_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If wtbl.TIP = 1 Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Black)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' `INTRACOM_NEIMP` for this row; `Text123` totals it for `TIP` = 0 rows.
    ''' </summary>
    Public Sub Text88__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text88.TextFormat.Format(CheckExcelValue(sender, wtbl.INTRACOM_NEIMP))
    End Sub

    ''' <summary>
    ''' Applies the `TIP` = 1 disable rule to the `INTRACOM_SCUT` cell.
    ''' </summary>
    Private Sub Text90_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If wtbl.TIP = 1 Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Black)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' `INTRACOM_SCUT` for this row; its filtered total is `Text89`.
    ''' </summary>
    Public Sub Text90__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text90.TextFormat.Format(CheckExcelValue(sender, wtbl.INTRACOM_SCUT))
    End Sub
    ''' <summary>
    ''' Applies the `TIP` = 1 disable rule to the `INTRACOM_BN_B` cell.
    ''' </summary>
    Private Sub Text93_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If wtbl.TIP = 1 Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Black)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' `INTRACOM_BN_B` for this row, formatted the same way as the other row cells.
    ''' </summary>
    Public Sub Text93__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text93.TextFormat.Format(CheckExcelValue(sender, wtbl.INTRACOM_BN_B))
    End Sub

    ''' <summary>
    ''' Applies the `TIP` = 1 disable rule to the `INTRACOM_BN_T` cell.
    ''' </summary>
    Private Sub Text119_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If wtbl.TIP = 1 Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Black)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' `INTRACOM_BN_T` for this row; `Text118` sums it where `TIP` is 0.
    ''' </summary>
    Public Sub Text119__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text119.TextFormat.Format(CheckExcelValue(sender, wtbl.INTRACOM_BN_T))
    End Sub
    ''' <summary>
    ''' Applies the `TIP` = 1 disable rule to the `INTRACOM_SV_B` cell.
    ''' </summary>
    Private Sub Text32_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If wtbl.TIP = 1 Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Black)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' `INTRACOM_SV_B` for this row; `Text91` is the matching `TIP` = 0 total.
    ''' </summary>
    Public Sub Text32__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text32.TextFormat.Format(CheckExcelValue(sender, wtbl.INTRACOM_SV_B))
    End Sub

    ''' <summary>
    ''' Applies the `TIP` = 1 disable rule to the `INTRACOM_SV_T` cell.
    ''' </summary>
    Private Sub Text121_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If wtbl.TIP = 1 Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Black)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' `INTRACOM_SV_T` for this row; `Text122` is the matching `TIP` = 0 total.
    ''' </summary>
    Public Sub Text121__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text121.TextFormat.Format(CheckExcelValue(sender, wtbl.INTRACOM_SV_T))
    End Sub

    ''' <summary>
    ''' Works in the opposite direction to the cell handlers: when `LATOTNEEX` is 1 the panel gets a
    ''' light gray fill and no border, and is enabled. For any other value it keeps its designed
    ''' state.
    ''' </summary>
    Private Sub pnlLaTotNE_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If wtbl.LATOTNEEX = 1 Then
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.LightGray)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Prints `BNEEX` for every row, whereas `Data1_Rendering` adds it to `wTotNeexB` only when
    ''' `LATOTNEEX` is 1.
    ''' </summary>
    Public Sub Text104__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text104.TextFormat.Format(CheckExcelValue(sender, wtbl.BNEEX))
    End Sub

    ''' <summary>
    ''' Prints `TNEEX` for every row; it feeds `wTotNeexT` under the same `LATOTNEEX` = 1 rule.
    ''' </summary>
    Public Sub Text106__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text106.TextFormat.Format(CheckExcelValue(sender, wtbl.TNEEX))
    End Sub

    ''' <summary>
    ''' Fires only when both `TIP` and `TI` are nonzero. For example, `TIP` 1 with `TI` 0 leaves the
    ''' cell alone, while `TIP` 2 with `TI` 3 disables it. The styling matches the `TIP` handlers
    ''' except that the text is red; VB `Or` evaluates both comparisons.
    ''' </summary>
    Private Sub Text133_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not (wtbl.TIP = 0 Or wtbl.TI = 0) Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Uses the report's `ToString` helper on `PRTVA` with `True` instead of `TextFormat`, so this
    ''' cell's text does not go through `CheckExcelValue`.
    ''' </summary>
    Public Sub Text133__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.PRTVA, True)
    End Sub

    ''' <summary>
    ''' Same both-nonzero `TIP`/`TI` rule and red styling as `Text133_Conditions`.
    ''' </summary>
    Private Sub Text136_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not (wtbl.TIP = 0 Or wtbl.TI = 0) Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Renders `TIP_DOC` through the same `ToString` helper and flag as `Text133`.
    ''' </summary>
    Public Sub Text136__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.TIP_DOC, True)
    End Sub

    ''' <summary>
    ''' Runs for each Data1 row and is the only code shown that changes the two accumulators;
    ''' nothing here resets them, so their starting value comes from their declaration or setup.
    ''' </summary>
    Public Sub Data1_Rendering(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Adds `BNEEX` only when `LATOTNEEX` is 1; any other value adds 0. Example: rows with
        ' `LATOTNEEX` 1, 0, 1 and `BNEEX` 100, 50, 20 raise `wTotNeexB` by 120.
        wTotNeexB = wTotNeexB + iif(wtbl.LATOTNEEX=1,wtbl.BNEEX,0)
        ' Same rule for `TNEEX` into `wTotNeexT`, so both totals always cover the same rows.
        wTotNeexT = wTotNeexT + iif(wtbl.LATOTNEEX=1,wtbl.TNEEX,0)
        
    End Sub

    ''' <summary>
    ''' Returns a Stimulsoft deferred-total placeholder instead of a number. `StoreToPrinted` keeps
    ''' the printed text so it can be replaced once Data1 is done, through `Text116_GetValue_End`.
    ''' This sum covers `TEX` over every row, with no `TIP` filter.
    ''' </summary>
    Public Sub Text116__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.TEX)}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Reads the finished aggregate from `Text116_Sum` and converts it to `Decimal` with
    ''' `ChangeType`. It then passes the value through `CheckExcelValue` and `TextFormat`; the
    ''' resulting string replaces the placeholder. Each `_GetValue_End` below works the same way
    ''' with its own `_Sum` object.
    ''' </summary>
    Public Function Text116_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim retVal As String = Text116.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text116_Sum.GetValue(), GetType(Decimal), True))))
        Return retVal
    End Function

    ''' <summary>
    ''' Only rows with `TIP` 0 contribute; others add 0. Example: `AC_TARA_T` 10 on a `TIP` 0 row
    ''' and 5 on a `TIP` 1 row give a total of 10.
    ''' </summary>
    Public Sub Text44__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,iif(wtbl.TIP=0,wtbl.AC_TARA_T,0))}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Final text for the `TIP` = 0 `AC_TARA_T` total, built from `Text44_Sum`.
    ''' </summary>
    Public Function Text44_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim retVal As String = Text44.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text44_Sum.GetValue(), GetType(Decimal), True))))
        Return retVal
    End Function

    ''' <summary>
    ''' Sums `AC_IM_T` over `TIP` = 0 rows only.
    ''' </summary>
    Public Sub Text52__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,iif(wtbl.TIP=0,wtbl.AC_IM_T,0))}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Final text for the `AC_IM_T` total from `Text52_Sum`.
    ''' </summary>
    Public Function Text52_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim retVal As String = Text52.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text52_Sum.GetValue(), GetType(Decimal), True))))
        Return retVal
    End Function

    ''' <summary>
    ''' Sums `TXINV1_T` over `TIP` = 0 rows, the same field that `Text78` shows per row.
    ''' </summary>
    Public Sub Text85__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,iif(wtbl.TIP=0,wtbl.TXINV1_T,0))}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Final text for the `TXINV1_T` total.
    ''' </summary>
    Public Function Text85_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim retVal As String = Text85.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text85_Sum.GetValue(), GetType(Decimal), True))))
        Return retVal
    End Function

    ''' <summary>
    ''' Sums `TXINV2_T` over `TIP` = 0 rows.
    ''' </summary>
    Public Sub Text87__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,iif(wtbl.TIP=0,wtbl.TXINV2_T,0))}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Final text for the `TXINV2_T` total from `Text87_Sum`.
    ''' </summary>
    Public Function Text87_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim retVal As String = Text87.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text87_Sum.GetValue(), GetType(Decimal), True))))
        Return retVal
    End Function

    ''' <summary>
    ''' Sums `INTRACOM_BN_T` over `TIP` = 0 rows.
    ''' </summary>
    Public Sub Text118__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,iif(wtbl.TIP=0,wtbl.INTRACOM_BN_T,0))}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Final text for the `INTRACOM_BN_T` total.
    ''' </summary>
    Public Function Text118_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim retVal As String = Text118.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text118_Sum.GetValue(), GetType(Decimal), True))))
        Return retVal
    End Function

    ''' <summary>
    ''' Sums `INTRACOM_SV_T` over `TIP` = 0 rows.
    ''' </summary>
    Public Sub Text122__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,iif(wtbl.TIP=0,wtbl.INTRACOM_SV_T,0))}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Final text for the `INTRACOM_SV_T` total from `Text122_Sum`.
    ''' </summary>
    Public Function Text122_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim retVal As String = Text122.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text122_Sum.GetValue(), GetType(Decimal), True))))
        Return retVal
    End Function

    ''' <summary>
    ''' Sums `INTRACOM_NEIMP` over `TIP` = 0 rows.
    ''' </summary>
    Public Sub Text123__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,iif(wtbl.TIP=0,wtbl.INTRACOM_NEIMP,0))}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Final text for the `INTRACOM_NEIMP` total.
    ''' </summary>
    Public Function Text123_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim retVal As String = Text123.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text123_Sum.GetValue(), GetType(Decimal), True))))
        Return retVal
    End Function

    ''' <summary>
    ''' Sums `SUMA` over `TIP` = 0 rows.
    ''' </summary>
    Public Sub Text112__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,iif(wtbl.TIP=0,wtbl.SUMA,0))}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Final text for the `SUMA` total from `Text112_Sum`.
    ''' </summary>
    Public Function Text112_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim retVal As String = Text112.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text112_Sum.GetValue(), GetType(Decimal), True))))
        Return retVal
    End Function

    ''' <summary>
    ''' Like `Text116`, sums `SUMPI` over every row regardless of `TIP`.
    ''' </summary>
    Public Sub Text114__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.SUMPI)}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Final text for the unfiltered `SUMPI` total.
    ''' </summary>
    Public Function Text114_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim retVal As String = Text114.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text114_Sum.GetValue(), GetType(Decimal), True))))
        Return retVal
    End Function

    ''' <summary>
    ''' Sums `AC_TARA_B` over `TIP` = 0 rows; it is the counterpart of `Text44`'s `AC_TARA_T`.
    ''' </summary>
    Public Sub Text42__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,iif(wtbl.TIP=0,wtbl.AC_TARA_B,0))}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Final text for the `AC_TARA_B` total.
    ''' </summary>
    Public Function Text42_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim retVal As String = Text42.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text42_Sum.GetValue(), GetType(Decimal), True))))
        Return retVal
    End Function

    ''' <summary>
    ''' Sums `AC_IM_B` over `TIP` = 0 rows; it is the counterpart of `Text52`.
    ''' </summary>
    Public Sub Text48__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,iif(wtbl.TIP=0,wtbl.AC_IM_B,0))}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Final text for the `AC_IM_B` total from `Text48_Sum`.
    ''' </summary>
    Public Function Text48_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim retVal As String = Text48.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text48_Sum.GetValue(), GetType(Decimal), True))))
        Return retVal
    End Function

    
    ''' <summary>
    ''' Uses no placeholder: it reads `wTotNeexT` directly, so the value is whatever
    ''' `Data1_Rendering` has accumulated when this cell is evaluated. Rows not yet rendered at that
    ''' point are not included.
    ''' </summary>
    Public Sub Text110__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text110.TextFormat.Format(CheckExcelValue(sender, wTotNeexT))
    End Sub
    ''' <summary>
    ''' Same direct read for `wTotNeexB`, which only counts rows with `LATOTNEEX` 1.
    ''' </summary>
    Public Sub Text109__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text109.TextFormat.Format(CheckExcelValue(sender, wTotNeexB))
    End Sub
    ''' <summary>
    ''' Sums `TXINV1_B` over `TIP` = 0 rows.
    ''' </summary>
    Public Sub Text83__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,iif(wtbl.TIP=0,wtbl.TXINV1_B,0))}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Final text for the `TXINV1_B` total.
    ''' </summary>
    Public Function Text83_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim retVal As String = Text83.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text83_Sum.GetValue(), GetType(Decimal), True))))
        Return retVal
    End Function

    ''' <summary>
    ''' Sums `TXINV2_B` over `TIP` = 0 rows.
    ''' </summary>
    Public Sub Text86__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,iif(wtbl.TIP=0,wtbl.TXINV2_B,0))}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Final text for the `TXINV2_B` total from `Text86_Sum`.
    ''' </summary>
    Public Function Text86_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim retVal As String = Text86.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text86_Sum.GetValue(), GetType(Decimal), True))))
        Return retVal
    End Function

    ''' <summary>
    ''' Sums `INTRACOM_SCUT` over `TIP` = 0 rows.
    ''' </summary>
    Public Sub Text89__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,iif(wtbl.TIP=0,wtbl.INTRACOM_SCUT,0))}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Final text for the `INTRACOM_SCUT` total.
    ''' </summary>
    Public Function Text89_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim retVal As String = Text89.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text89_Sum.GetValue(), GetType(Decimal), True))))
        Return retVal
    End Function

    ''' <summary>
    ''' Sums `INTRACOM_SV_B` over `TIP` = 0 rows, under the same filter as its `_T` companion
    ''' `Text122`.
    ''' </summary>
    Public Sub Text91__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,iif(wtbl.TIP=0,wtbl.INTRACOM_SV_B,0))}"
        e.StoreToPrinted = True
    End Sub
End Class
