Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dictionary
Imports Stimulsoft.Report.Components
Imports System
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports Stimulsoft.Base.Drawing
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices


Partial Public Class Lista_factura
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Stimulsoft raises GetValue when it renders the box, and the string placed in e.Value becomes
    ''' its text. Here DATA_FACT is passed with sender to CheckExcelValue, and the result goes
    ''' through Text73's own TextFormat, so the printed appearance comes from the component's format
    ''' settings, not from this code. Every formatted value in this class follows the same
    ''' CheckExcelValue-then-TextFormat path.
    ''' </summary>
    Public Sub Text73__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text73.TextFormat.Format(Me.CheckExcelValue(sender, Me.tbfc.DATA_FACT))
    End Sub

    ''' <summary>
    ''' SUMACHIT takes the same path as Text73: CheckExcelValue, then Text75's TextFormat. No
    ''' rounding is done here, unlike the gross total in Text80, so the number of digits shown
    ''' depends only on the format.
    ''' </summary>
    Public Sub Text75__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text75.TextFormat.Format(Me.CheckExcelValue(sender, Me.tbfc.SUMACHIT))
    End Sub

    ''' <summary>
    ''' This is a fixed caption. Unlike the bilingual labels further down, it ignores INENG and
    ''' prints "SERIA" in every language setting.
    ''' </summary>
    Public Sub Text48__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "SERIA"
    End Sub

    ''' <summary>
    ''' wSeriaCH goes through ToString with sender and no number formatting. Text71 shows the same
    ''' field in the same way, so changing how the value is read here means changing both handlers.
    ''' </summary>
    Public Sub Text50__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.tbfc.wSeriaCH, True)
    End Sub

    ''' <summary>
    ''' This is a fixed caption with the same text as Text39. Text76 uses the lowercase "nr."
    ''' instead, so the two number captions differ in case.
    ''' </summary>
    Public Sub Text57__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "NR."
    End Sub

    ''' <summary>
    ''' This is a fixed mixed-case caption. It stays the same whatever INENG holds.
    ''' </summary>
    Public Sub Text58__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Seria"
    End Sub

    ''' <summary>
    ''' This handler is the same as Text50_GetValue: the same field and the same ToString call. The
    ''' two boxes always print the same value.
    ''' </summary>
    Public Sub Text71__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.tbfc.wSeriaCH, True)
    End Sub

    ''' <summary>
    ''' This is a lowercase fixed caption, kept apart from the uppercase "NR." used by Text57 and
    ''' Text39.
    ''' </summary>
    Public Sub Text76__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "nr."
    End Sub

    ''' <summary>
    ''' wNR_CHIT is passed through ToString like the other plain text fields, with no TextFormat
    ''' step, so any number formatting must already be in the field's value.
    ''' </summary>
    Public Sub Text108__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.tbfc.wNR_CHIT, True)
    End Sub

    ''' <summary>
    ''' This is a fixed caption, and the trailing comma is part of the literal. It is not localized
    ''' by INENG.
    ''' </summary>
    Public Sub Text113__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Casier,"
    End Sub

    ''' <summary>
    ''' The image box takes its picture straight from vStampCH as it is when the box renders. No
    ''' transformation or fallback is applied here, so whatever the field holds at that moment is
    ''' what the box receives.
    ''' </summary>
    Public Sub Image4__GetImageData(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetImageDataEventArgs)
        e.Value = vStampCH
    End Sub

    ''' <summary>
    ''' This line has no INENG test, so the C.I.F. and Nr.Rg.Com. captions print the same in both
    ''' language modes.
    ''' </summary>
    Public Sub Text161__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The output has the form " C.I.F.: <CIF>, Nr.Rg.Com.: <NR_REGCM>", including the leading
        ' space.
        e.Value = " C.I.F.: " + Me.tbfc.CIF + ", Nr.Rg.Com.: " + Me.tbfc.NR_REGCM
    End Sub

    ''' <summary>
    ''' sender is the component being rendered. It is cast to IStiBrush, IStiBorder and StiComponent
    ''' in turn, so the handler only works for a component that implements all three. Any other
    ''' sender raises InvalidCastException at the first cast that fails.
    ''' </summary>
    Private Sub Panel2_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Only CUCH equal to 2 disables Panel2. Any other value leaves the panel as designed.
        If Me.tbfc.CUCH = 2 Then
            '=========================================================================================================
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
            '=========================================================================================================
        End If
    End Sub

    ''' <summary>
    ''' This image box is fed from wImgStampila, a different field from the vStampCH used by Image4.
    ''' The two stamp images can therefore be set on their own, and one can be present while the
    ''' other is not.
    ''' </summary>
    Public Sub Image3__GetImageData(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetImageDataEventArgs)
        e.Value = wImgStampila
    End Sub

    ''' <summary>
    ''' Unlike most bilingual labels below, no colon is appended here. The chosen literal is printed
    ''' exactly as written.
    ''' </summary>
    Public Sub Text16__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' INENG = 1 selects the English text. Any other value, including 0, gives Romanian. Every
        ' bilingual label below uses the same test.
        e.Value = Me.ToString(sender, Me.IIF(Me.tbfc.INENG = 1, "Vendor's signature", "Semnatura si"), True)
    End Sub

    ''' <summary>
    ''' The literal is "Total" with no leading space. Text23 prints " Total" with a space, so the
    ''' two labels are not interchangeable.
    ''' </summary>
    Public Sub Text21__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Total"
    End Sub

    ''' <summary>
    ''' The label text is chosen by the INENG test and then passed through ToString. The line break
    ''' is added only after that conversion.
    ''' </summary>
    Public Sub Text22__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The trailing vbCrLf leaves an empty second line in the box after the label.
        e.Value = Me.ToString(sender, Me.IIF(Me.tbfc.INENG = 1, "Signature", "Semnatura"), True) + vbCrLf
    End Sub

    Public Sub Text34__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The colon is appended after ToString, so it follows the label in both languages.
        e.Value = Me.ToString(sender, Me.IIF(Me.tbfc.INENG = 1, "Expedition details", "Date privind expeditia"), True) + ":"
    End Sub

    ''' <summary>
    ''' This follows the shared label pattern: IIF picks the language literal, ToString converts it,
    ''' and ":" is appended. For example, INENG = 1 gives "Name of delegate:".
    ''' </summary>
    Public Sub Text35__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.IIF(Me.tbfc.INENG = 1, "Name of delegate", "Numele delegatului"), True) + ":"
    End Sub

    ''' <summary>
    ''' This is a fixed caption that already ends in a colon. It prints the same in both languages,
    ''' unlike the neighbouring labels.
    ''' </summary>
    Public Sub Text36__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "B.I.:"
    End Sub

    ''' <summary>
    ''' This fixed caption has the same text as Text57 and ignores INENG.
    ''' </summary>
    Public Sub Text39__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "NR."
    End Sub

    ''' <summary>
    ''' With INENG = 1 the result is "issue by:". Any other value gives "eliberat de:".
    ''' </summary>
    Public Sub Text41__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.IIF(Me.tbfc.INENG = 1, "issue by", "eliberat de"), True) + ":"
    End Sub

    ''' <summary>
    ''' The same label pattern applies. INENG = 1 gives "Transported with:", and any other value
    ''' gives "Mijloc de transport:".
    ''' </summary>
    Public Sub Text42__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.IIF(Me.tbfc.INENG = 1, "Transported with", "Mijloc de transport"), True) + ":"
    End Sub

    ''' <summary>
    ''' Here ".:" is appended rather than ":". INENG = 1 gives "No.:", and any other value gives
    ''' "NR.:". The period is not part of either literal.
    ''' </summary>
    Public Sub Text49__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.IIF(Me.tbfc.INENG = 1, "No", "NR"), True) + ".:"
    End Sub

    ''' <summary>
    ''' This is the longest bilingual label. The colon is appended after ToString, so the Romanian
    ''' text ends "...la data de:".
    ''' </summary>
    Public Sub Text52__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.IIF(Me.tbfc.INENG = 1, "Expedition was made in our presence on", "Expedierea s-a facut in prezenta noastra la data de"), True) + ":"
    End Sub

    ''' <summary>
    ''' INENG = 1 gives "Time:", and any other value gives "Ora:".
    ''' </summary>
    Public Sub Text53__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.IIF(Me.tbfc.INENG = 1, "Time", "Ora"), True) + ":"
    End Sub

    ''' <summary>
    ''' INENG = 1 gives "Signatures:", and any other value gives "Semnaturile:".
    ''' </summary>
    Public Sub Text54__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.IIF(Me.tbfc.INENG = 1, "Signatures", "Semnaturile"), True) + ":"
    End Sub

    ''' <summary>
    ''' INENG = 1 gives "Prepared by:", and any other value gives "Intocmit de:".
    ''' </summary>
    Public Sub Text55__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.IIF(Me.tbfc.INENG = 1, "Prepared by", "Intocmit de"), True) + ":"
    End Sub

    Private Sub Text80_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Only wBlue = 1 applies the SteelBlue 12 pt bold style and forces the box on. Any other
        ' value changes nothing here. Text23_Conditions applies the same style to the " Total"
        ' label, so the two stay matched.
        If Me.wBlue = 1 Then
            '=================================================================================
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.SteelBlue)
            ' The transparent brush means no fill is drawn behind the enlarged blue text.
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 12, FontStyle.Bold), CType(255, Stimulsoft.Report.Components.StiConditionPermissions))
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            ' Setting Enabled = True means the box prints whenever wBlue is 1, even if the
            ' component was set up disabled.
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = True
            '=================================================================================
        End If
    End Sub

    Public Sub Text80__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Gross total = net + VAT, rounded to 2 decimals, e.g. 1000.00 + 190.004 = 1190.004 ->
        ' 1190.00. Math.Round without a MidpointRounding argument rounds halves to even, so 0.125
        ' becomes 0.12, not 0.13. Text136 divides the same sum unrounded, so the two can differ in
        ' the last digit.
        e.Value = Me.Text80.TextFormat.Format(Me.CheckExcelValue(sender, Math.Round(Me.tbfc.wTBz_pzT + Me.tbfc.wTTVA_pzT, 2)))
    End Sub

    ''' <summary>
    ''' This shows the net total wTBz_pzT as stored, with no rounding before formatting. Text80 adds
    ''' wTTVA_pzT to this same field and rounds the sum, so the printed net plus the printed VAT may
    ''' not exactly match the printed gross.
    ''' </summary>
    Public Sub Text67__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text67.TextFormat.Format(Me.CheckExcelValue(sender, Me.tbfc.wTBz_pzT))
    End Sub

    Private Sub Text79_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' A zero VAT rate hides only the VAT amount. Text80 still adds wTTVA_pzT into the gross
        ' total.
        If Me.tbfc.COTATVA = 0 Then
            '=================================================================================
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8), CType(255, Stimulsoft.Report.Components.StiConditionPermissions))
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            ' Enabled = False drops the box from the output, so the red text and font set above
            ' never show while this condition holds. The other hiding conditions in this report
            ' follow the same pattern.
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
            '=================================================================================
        End If
    End Sub

    ''' <summary>
    ''' The VAT amount is printed as stored, through CheckExcelValue and Text79's TextFormat. Text80
    ''' and Text136 both read this same field, so a change to it moves all three boxes.
    ''' </summary>
    Public Sub Text79__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text79.TextFormat.Format(Me.CheckExcelValue(sender, Me.tbfc.wTTVA_pzT))
    End Sub

    Private Sub txtExpl2_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' When wIsAviz is True, the box is forced on in bold black. When it is False, this handler
        ' changes nothing, so visibility falls back to the component's own Enabled setting.
        If Me.wIsAviz = True Then
            '=================================================================================
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8, FontStyle.Bold), CType(255, Stimulsoft.Report.Components.StiConditionPermissions))
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            ' Forcing Enabled = True makes the explanation line print even if the component was
            ' set up disabled.
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = True
            '=================================================================================
        End If
    End Sub

    ''' <summary>
    ''' wExpl_F2 is printed through ToString with no formatting. When wIsAviz is True,
    ''' txtExpl2_Conditions also forces this box on.
    ''' </summary>
    Public Sub txtExpl2__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.tbfc.wExpl_F2, True)
    End Sub

    ''' <summary>
    ''' The next handlers each pass one tbfc field straight through ToString, with no number or date
    ''' format applied. Here that field is DEN_EXPED.
    ''' </summary>
    Public Sub Text99__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.tbfc.DEN_EXPED, True)
    End Sub

    ''' <summary>
    ''' EX_SERIE_B is printed as plain text, following the same pattern as Text99.
    ''' </summary>
    Public Sub Text100__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.tbfc.EX_SERIE_B, True)
    End Sub

    ''' <summary>
    ''' EX_NR_B is printed as plain text, so any padding or number formatting must already be in the
    ''' field.
    ''' </summary>
    Public Sub Text101__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.tbfc.EX_NR_B, True)
    End Sub

    ''' <summary>
    ''' ELIBERAT_B is printed as plain text, following the same pattern as Text99.
    ''' </summary>
    Public Sub Text102__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.tbfc.ELIBERAT_B, True)
    End Sub

    ''' <summary>
    ''' MIJLOC_AUTO is printed as plain text. Text104 prints the companion field MIJLOC_AUTO_NR.
    ''' </summary>
    Public Sub Text103__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.tbfc.MIJLOC_AUTO, True)
    End Sub

    ''' <summary>
    ''' MIJLOC_AUTO_NR is printed as plain text. No condition in this class hides it.
    ''' </summary>
    Public Sub Text104__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.tbfc.MIJLOC_AUTO_NR, True)
    End Sub

    ''' <summary>
    ''' Unlike the plain text fields above, DATA_E goes through CheckExcelValue and Text105's
    ''' TextFormat, so its printed form comes from the component's format.
    ''' </summary>
    Public Sub Text105__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text105.TextFormat.Format(Me.CheckExcelValue(sender, Me.tbfc.DATA_E))
    End Sub

    Private Sub Text106_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' When wisTower is True, the expedition time is hidden. The expedition date in Text105 is
        ' still printed.
        If Me.wisTower = True Then
            '=================================================================================
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8), CType(255, Stimulsoft.Report.Components.StiConditionPermissions))
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            ' Once wisTower is True, the time box is disabled. The handler never sets Enabled back
            ' to True for other values.
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
            '=================================================================================
        End If
    End Sub

    ''' <summary>
    ''' ORA_E is formatted through Text106's TextFormat. The value only shows when
    ''' Text106_Conditions has not disabled the box, which happens when wisTower is True.
    ''' </summary>
    Public Sub Text106__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text106.TextFormat.Format(Me.CheckExcelValue(sender, Me.tbfc.ORA_E))
    End Sub

    Private Sub txtExpl1_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Same rule as txtExpl2_Conditions. Both explanation lines appear or stay as designed
        ' together.
        If Me.wIsAviz = True Then
            '=================================================================================
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8, FontStyle.Bold), CType(255, Stimulsoft.Report.Components.StiConditionPermissions))
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            ' This mirrors txtExpl2_Conditions step by step: the same colour, font and border, and
            ' the forced Enabled = True.
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = True
            '=================================================================================
        End If
    End Sub

    ''' <summary>
    ''' wExpl_F1 is printed as plain text. Its visibility follows the same wIsAviz rule as txtExpl2.
    ''' </summary>
    Public Sub txtExpl1__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.tbfc.wExpl_F1, True)
    End Sub

    Private Sub Text136_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Or evaluates all three tests. In VB a Nothing string compares equal to "", so an unset
        ' TXCVVALUT counts as empty and an unset vMoneda counts as not "RON". The converted total
        ' is shown only when the rate is positive, TXCVVALUT has text and vMoneda is exactly
        ' "RON".
        If Me.tbfc.CURSE <= 0 Or Me.tbfc.TXCVVALUT = "" Or Me.vMoneda <> "RON" Then
            '==========================================================================================================================
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8), CType(255, Stimulsoft.Report.Components.StiConditionPermissions))
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            ' Disabling this box removes the converted total whenever any one of the three tests
            ' fails. For example, CURSE = 4.9 with vMoneda = "EUR" still hides it.
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
            '==========================================================================================================================
        End If
    End Sub

    Public Sub Text136__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Converted total = (net + VAT) / CURSE, e.g. (1000 + 190) / 4.9 = 242.857..., with
        ' display rounding left to Text136's TextFormat. Unlike Text80, the sum is not rounded
        ' before dividing. CURSE must be greater than zero for a meaningful result, and
        ' Text136_Conditions disables this box whenever CURSE <= 0.
        e.Value = Me.Text136.TextFormat.Format(Me.CheckExcelValue(sender, ((Me.tbfc.wTBz_pzT + Me.tbfc.wTTVA_pzT) / Me.tbfc.CURSE)))
    End Sub

    Private Sub Text137_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Text137, Text139, Text140 and Text141 are hidden only when CURSE <= 0. Text136 and
        ' Text138 also hide on an empty TXCVVALUT, so a positive rate with an empty TXCVVALUT
        ' still prints these boxes.
        If Me.tbfc.CURSE <= 0 Then
            '==========================================================================================================================
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8), CType(255, Stimulsoft.Report.Components.StiConditionPermissions))
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            ' Disabling this box removes TXCVVALUT's text only when the rate is zero or negative.
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
            '==========================================================================================================================
        End If
    End Sub

    ''' <summary>
    ''' This prints the TXCVVALUT text. Text136_Conditions and Text138_Conditions test the same
    ''' field for emptiness, but this box's own condition does not.
    ''' </summary>
    Public Sub Text137__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.tbfc.TXCVVALUT, True)
    End Sub

    Private Sub Text138_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' This box holds only ")". Its rule adds the empty-TXCVVALUT test to the CURSE test,
        ' matching two of Text136's three tests but not the currency check.
        If Me.tbfc.CURSE <= 0 Or Me.tbfc.TXCVVALUT = "" Then
            '==========================================================================================================================
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8), CType(255, Stimulsoft.Report.Components.StiConditionPermissions))
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
            '==========================================================================================================================
        End If
    End Sub

    ''' <summary>
    ''' This is a fixed closing bracket. Text138_Conditions decides whether it appears.
    ''' </summary>
    Public Sub Text138__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ")"
    End Sub

    ''' <summary>
    ''' This applies the same rule as Text137_Conditions to the box that prints TXCURS. Both CURSE =
    ''' 0 and any negative rate hide it, while CURSE = 4.9 leaves it visible.
    ''' </summary>
    Private Sub Text139_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If Me.tbfc.CURSE <= 0 Then
            '==========================================================================================================================
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8), CType(255, Stimulsoft.Report.Components.StiConditionPermissions))
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
            '==========================================================================================================================
        End If
    End Sub

    ''' <summary>
    ''' TXCURS is printed as plain text. Unlike Text140, which formats the numeric CURSE, no
    ''' TextFormat is applied here.
    ''' </summary>
    Public Sub Text139__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.tbfc.TXCURS, True)
    End Sub

    ''' <summary>
    ''' This hides the numeric rate box when CURSE &lt;= 0. It matches the CURSE test in
    ''' Text136_Conditions, the box that divides by this rate.
    ''' </summary>
    Private Sub Text140_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If Me.tbfc.CURSE <= 0 Then
            '==========================================================================================================================
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8), CType(255, Stimulsoft.Report.Components.StiConditionPermissions))
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
            '==========================================================================================================================
        End If
    End Sub

    ''' <summary>
    ''' The exchange rate CURSE is printed through CheckExcelValue and Text140's TextFormat. It is
    ''' the same divisor that Text136 uses for the converted total.
    ''' </summary>
    Public Sub Text140__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text140.TextFormat.Format(Me.CheckExcelValue(sender, Me.tbfc.CURSE))
    End Sub

    Private Sub Text141_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Hides the literal "RON)" under the same CURSE rule as Text137, Text139 and Text140.
        If Me.tbfc.CURSE <= 0 Then
            '==========================================================================================================================
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8), CType(255, Stimulsoft.Report.Components.StiConditionPermissions))
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
            '==========================================================================================================================
        End If
    End Sub

    ''' <summary>
    ''' This is a fixed literal. It does not follow vMoneda, so the currency text prints as "RON)"
    ''' even when Text136_Conditions hides the converted total because vMoneda differs.
    ''' </summary>
    Public Sub Text141__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "RON)"
    End Sub

    ''' <summary>
    ''' TXINTRACOM is printed as plain text through ToString. No condition in this class depends on
    ''' it.
    ''' </summary>
    Public Sub Text142__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.tbfc.TXINTRACOM, True)
    End Sub

    Private Sub Text153_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' varInfAchit must not be Nothing, because ToLower is called on it and Or evaluates both
        ' sides. The match is a case-insensitive substring test, so any text containing "achitat"
        ' or "platit" anywhere gets the highlight. Unlike most conditions here, this one enables
        ' the box, with white text on a solid fill.
        If Me.tbfc.varInfAchit.ToLower.Contains("achitat") Or Me.tbfc.varInfAchit.ToLower.Contains("platit") Then
            '================================================================================================================
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.White)
            ' Alpha 255 makes the fill fully opaque, so the white bold text stands out on a solid
            ' background. This is the only condition in this class that sets a non-transparent
            ' brush.
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(255, 0, 192, 192))
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8, FontStyle.Bold), CType(255, Stimulsoft.Report.Components.StiConditionPermissions))
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            ' Enabled = True means the highlighted box prints even if the component was set up
            ' disabled. When neither word matches, the box keeps its own Enabled setting.
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = True
            '================================================================================================================
        End If
    End Sub

    ''' <summary>
    ''' varInfAchit is printed as stored, with its case unchanged. For example, "ACHITAT integral"
    ''' prints in uppercase and still gets the highlight from Text153_Conditions, because that test
    ''' lowercases only for comparison.
    ''' </summary>
    Public Sub Text153__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.tbfc.varInfAchit, True)
    End Sub

    Private Sub Text159_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' DEN_AGENT must not be Nothing, since its Length is read directly. An empty agent name
        ' disables this label. Text160_Conditions applies the same test to the value box, so
        ' change both together.
        If Me.tbfc.DEN_AGENT.Length = 0 Then
            '==========================================================================================================================
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8), CType(255, Stimulsoft.Report.Components.StiConditionPermissions))
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
            '==========================================================================================================================
        End If
    End Sub

    ''' <summary>
    ''' This is a fixed label, with a space before the colon. It is not localized by INENG.
    ''' </summary>
    Public Sub Text159__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Agent :"
    End Sub

    Private Sub Text160_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Same test as Text159_Conditions, so the "Agent :" label and the agent name disappear
        ' together.
        If Me.tbfc.DEN_AGENT.Length = 0 Then
            '==========================================================================================================================
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8), CType(255, Stimulsoft.Report.Components.StiConditionPermissions))
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
            '==========================================================================================================================
        End If
    End Sub

    ''' <summary>
    ''' DEN_AGENT is printed as plain text. When it is empty, Text160_Conditions disables this box,
    ''' so an empty name never leaves a blank slot next to a visible label.
    ''' </summary>
    Public Sub Text160__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.tbfc.DEN_AGENT, True)
    End Sub

    Private Sub Text23_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Mirror of Text80_Conditions, so the " Total" label and the gross total share one style.
        ' Change both together.
        If Me.wBlue = 1 Then
            '=================================================================================
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.SteelBlue)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 12, FontStyle.Bold), CType(255, Stimulsoft.Report.Components.StiConditionPermissions))
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = True
            '=================================================================================
        End If
    End Sub

    ''' <summary>
    ''' The leading space is part of the literal and is not used by the "Total" text in Text21. When
    ''' wBlue is 1, Text23_Conditions styles this label to match the gross total in Text80.
    ''' </summary>
    Public Sub Text23__GetValue(ByVal sender As [Object], ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = " Total"
    End Sub

End Class
