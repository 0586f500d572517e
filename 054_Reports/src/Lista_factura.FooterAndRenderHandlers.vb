' Stimulsoft event handlers for an invoice report's footer and page layout. Conditions handlers
' restyle a text component and enable or disable it, based on fields of tbfc or on the flags wBlue
' and wIsAviz. GetValue handlers supply each component's text, often choosing between two literals
' by whether tbfc.INENG is 1. Page1_BeforePrint moves columns once, guarded by the shared wMutate
' flag, and the two end-of-render handlers trim the last rendered page and rebind Text118. Each
' Conditions handler only acts when its test holds, so in the other case the designer's settings
' are left unchanged.
Imports System
Imports System.Drawing
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components

Partial Public Class Lista_factura
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' When EXPLICAVIZ converts to a zero-length string, the label is recoloured, restyled and then
    ''' disabled. The disable is what keeps it off the page, and nothing is changed when the field
    ''' has text.
    ''' </summary>
    Private Sub Text157_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If (Stimulsoft.Report.Dictionary.StiFunctionsStrings.Length(tbfc.EXPLICAVIZ.ToString) = 0) Then
            CType(sender,Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Red)
            CType(sender,Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New Font("Arial", 8), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender,Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender,Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text157__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Nr.aviz:"
    End Sub

    ''' <summary>
    ''' Uses the same test as Text157_Conditions, so this value and its "Nr.aviz:" label are hidden
    ''' together.
    ''' </summary>
    Private Sub Text158_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If (Stimulsoft.Report.Dictionary.StiFunctionsStrings.Length(tbfc.EXPLICAVIZ.ToString) = 0) Then
            CType(sender,Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Red)
            CType(sender,Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New Font("Arial", 8), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender,Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender,Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text158__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, tbfc.EXPLICAVIZ, True)
    End Sub

    Public Sub Text121__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Only INENG = 1 selects the first literal; any other value, 0 included, falls through to
        ' the second.
        e.Value = ToString(sender, IIF((tbfc.INENG = 1), "and stamp", "stampila furnizorului"), True)
    End Sub

    Public Sub Text144__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Like Text121, the text is chosen only by whether INENG equals 1.
        e.Value = ToString(sender, IIF((tbfc.INENG = 1), "", "de primire"), True)
    End Sub

    Private Sub Text149_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Only wBlue = 1 switches the text to steel blue, 12 pt bold, and enables it, which
        ' overrides a disabled state set in the designer. Any other value leaves the component as
        ' designed.
        If (wBlue = 1) Then
            CType(sender,Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.SteelBlue)
            CType(sender,Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New Font("Arial", 12, System.Drawing.FontStyle.Bold), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender,Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender,Stimulsoft.Report.Components.StiComponent).Enabled = True
        End If
    End Sub

    Public Sub Text149__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Joins a label part with a currency suffix. For example, INENG 0 and vMoneda "EUR" give
        ' "de plata EUR", while vMoneda "RON" adds nothing after the label.
        e.Value = ToString(sender, IIF((tbfc.INENG = 1), "   due", "de plata"), True)+ToString(sender, IIF((vMoneda = "RON"), "", " " & vMoneda), True)
    End Sub

    Public Sub Text28__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, varExpSoftSubsol, True)
    End Sub

    Public Sub Text107__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, tbfc.wIntcmFC, True)
    End Sub

    Private Sub Text14_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Only AFISGDPR = 0 hides the vGdprTxt text, and any nonzero value leaves it printed.
        If (tbfc.AFISGDPR = 0) Then
            CType(sender,Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Red)
            CType(sender,Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New Font("Arial", 8), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender,Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender,Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text14__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vGdprTxt, True)
    End Sub

    Public Sub txtALTEXPL__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, tbfc.ALTEXPL, True)
    End Sub

    Private Sub txtExpl3_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' When wIsAviz is True the text is forced black, bold and enabled. When it is False
        ' nothing is changed, so the component keeps its designer state.
        If (wIsAviz = True) Then
            CType(sender,Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black)
            CType(sender,Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New Font("Arial", 8, System.Drawing.FontStyle.Bold), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender,Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender,Stimulsoft.Report.Components.StiComponent).Enabled = True
        End If
    End Sub

    Public Sub txtExpl3__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, tbfc.wExpl_F3, True)
    End Sub

    Private Sub txtExpl4_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Applies the same rule as txtExpl3_Conditions, so the two explanation lines appear or
        ' stay as designed together.
        If (wIsAviz = True) Then
            CType(sender,Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black)
            CType(sender,Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New Font("Arial", 8, System.Drawing.FontStyle.Bold), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender,Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender,Stimulsoft.Report.Components.StiComponent).Enabled = True
        End If
    End Sub

    Public Sub txtExpl4__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, tbfc.wExpl_F4, True)
    End Sub

    Public Sub GroupFooter1_AfterPrint(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Runs after each GroupFooter1 prints. When var_NewPageGrp is 1, it starts a new page so
        ' the next group does not share the page.
        If (var_NewPageGrp = 1) Then
            Engine.NewPage()
        End If
    End Sub

    Public Sub Page1_BeforePrint(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' CUCH = 2 pins Panel1 to the top of its container.
        If (tbfc.CUCH = 2) Then
            Panel1.Top = 0
        End If
        ' BeforePrint fires for every page, and the moves below change the template components
        ' themselves. Without the wMutate flag, each page would push the columns another 0.8 to
        ' the right. The flag is never reset here, so the shift happens once per report object.
        If ((tbfc.COTATVA = 0) And (wMutate = False)) Then
            wMutate = True
            ' The shift amount in report units, converted to Double each time it is added to a
            ' position.
            Dim nmutare As Decimal = 0.8D

            ' These two lines are set to an absolute position instead of being shifted, so
            ' repeated runs would not drift them.
            VerticalLinePrimitive14.Left = 7.6
            VerticalLinePrimitive4.Left = 7.6


            VerticalLinePrimitive10.Left += CType(nmutare, Double)
            VerticalLinePrimitive11.Left += CType(nmutare, Double)
            ' This line moves an extra 0.14 (0.94 in total), and Text25 and Text9 below move 0.89.
            ' Those extra offsets keep them aligned with their neighbours after the shift.
            VerticalLinePrimitive12.Left += CType(nmutare, Double) + 0.14
            VerticalLinePrimitive13.Left += CType(nmutare, Double)

            Text40.Left += CType(nmutare, Double)
            Text25.Left += CType(nmutare, Double) + 0.09
            Text9.Left += CType(nmutare, Double) + 0.09
            Text38.Left += CType(nmutare, Double)
            Text15.Left += CType(nmutare, Double)
            Text24.Left += CType(nmutare, Double)
            Text62.Left += CType(nmutare, Double)
            Text18.Left += CType(nmutare, Double)
            Text60.Left += CType(nmutare, Double)
            Text47.Left += CType(nmutare, Double)
            Text67.Left += CType(nmutare, Double)

            ' Text12 is widened by 0.8 instead of moved, so its left edge stays fixed while its
            ' right edge follows the shifted columns.
            Text12.Width += CType(nmutare, Double)


        End If
    End Sub

    Public Sub Lista_factura_EndRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Looks at the last page produced by the render.
        Dim page As Stimulsoft.Report.Components.StiPage = Me.RenderedPages(Me.RenderedPages.Count - 1)
        ' A last page with exactly three components is dropped from the output, and any other
        ' count keeps it.
        If (page.GetComponents.Count = 3) Then
            Me.RenderedPages.RemoveAt(Me.RenderedPages.Count - 1)
        End If
    End Sub

    Public Sub Lista_facturaWordsToEnd__EndRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
            ' After rendering ends, Text118's text is rebound to Text118_GetValue_End, so its
            ' final value comes from that method instead of the value produced while rendering.
            Ctype(Text118,Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Text118_GetValue_End)
    End Sub
End Class
