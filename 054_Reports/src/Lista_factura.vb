' Supplies the display text, image and visibility for the components of an invoice report, using
' Stimulsoft's per-component event handlers. Each __GetValue handler computes the text for one
' component, and each _Conditions handler can restyle or disable a component before it prints.
' Almost every label switches on Me.tbfc.INENG: the value 1 picks the English text and any other
' value picks the alternative label. Data values come from the tbfc row and from report fields
' such as var_cf, var_densoc, wLoc, wSediu, wJud, wCapSoc and vMoneda, all of which must be set
' before rendering. Visibility rules read tbfc flags and account fields, plus the wBlue and
' wLogoUP fields.
Imports System.Drawing
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components

Partial Public Class Lista_factura
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Column header for quantity. The label passes through the report's ToString helper with the
    ''' sender, as nearly every text handler here does, so formatting stays consistent.
    ''' </summary>
    Sub Text15__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIF(Me.tbfc.INENG = 1, "Quantity", "Cantitate"), True)
    End Sub

    ''' <summary>
    ''' Hides Text9 in English mode. The colour, fill, font and border changes are applied too, but
    ''' the final step sets Enabled to False, so the component is not rendered. Any other INENG
    ''' value leaves Text9 as designed.
    ''' </summary>
    Private Sub Text9_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.tbfc.INENG = 1 Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Fixed suffix with a leading space, so it reads as a continuation of the text beside it. It
    ''' only prints when INENG is not 1, because Text9_Conditions disables it in English mode.
    ''' </summary>
    Sub Text9__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = " fara TVA"
    End Sub

    ''' <summary>
    ''' Hides the VAT column header when COTATVA is 0. Text40_Conditions tests the same flag, so the
    ''' header and the value column appear or disappear together.
    ''' </summary>
    Private Sub Text78_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.tbfc.COTATVA = 0 Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8), StiConditionPermissions.All)
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Header for the column that Text78_Conditions can hide. Its text still depends only on INENG,
    ''' whatever COTATVA holds.
    ''' </summary>
    Sub Text78__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIF(Me.tbfc.INENG = 1, "VAT", "T.V.A."), True)
    End Sub

    ''' <summary>
    ''' Fixed text that does not change with INENG, so it reads the same in both languages.
    ''' </summary>
    Sub Text24__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "U.M."
    End Sub

    ''' <summary>
    ''' Adds a line break and two spaces after the label, so the header always fills a second line.
    ''' This likely keeps its height in line with neighbouring two-line headers.
    ''' </summary>
    Sub Text38__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIF(Me.tbfc.INENG = 1, "Value", "Valoare"), True) + vbCrLf + "  "
    End Sub

    Sub Text25__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIF(Me.tbfc.INENG = 1, "Unit price", "Pret Unitar"), True)
    End Sub

    ''' <summary>
    ''' Disables Text135 when PROCTVAPZ is 0. Text56_Conditions disables its component when
    ''' PROCTVAPZ is 1. So for 0 or 1 exactly one of the two appears, and for any other value
    ''' neither handler hides anything.
    ''' </summary>
    Private Sub Text135_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.tbfc.PROCTVAPZ = 0 Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' When wLogoUP is True the logo component is disabled. When it is False the component keeps
    ''' its design settings and its image comes from Image1__GetImageData.
    ''' </summary>
    Private Sub Image1_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.wLogoUP Then
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' Passes the wLogoImg field through unchanged as the image data. The report does no loading or
    ''' conversion of its own here.
    ''' </summary>
    Sub Image1__GetImageData(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetImageDataEventArgs)
        e.Value = wLogoImg
    End Sub

    Sub Text11__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIF(Me.tbfc.INENG = 1, "No.", "Nr."), True)
    End Sub

    Sub Text20__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Ends with a line break, so the product-name header takes a second line below the label.
        e.Value = ToString(sender, IIF(Me.tbfc.INENG = 1, "Name of goods or services", "Denumirea produselor sau a serviciilor"), True) + vbCrLf
    End Sub

    ''' <summary>
    ''' Same COTATVA = 0 rule as Text78_Conditions. Keep the two in step, or the VAT header and VAT
    ''' value column will diverge.
    ''' </summary>
    Private Sub Text40_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.tbfc.COTATVA = 0 Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8), StiConditionPermissions.All)
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Sub Text40__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIF(Me.tbfc.INENG = 1, "Value", "Valoare"), True)
    End Sub

    ''' <summary>
    ''' Appends a colon after the converted label. The many ":"-suffixed labels below follow the
    ''' same pattern.
    ''' </summary>
    Sub Text6__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIF(Me.tbfc.INENG = 1, "Date", "DATA"), True) + ":"
    End Sub

    ''' <summary>
    ''' Runs the invoice date through CheckExcelValue and then through Text37's own TextFormat. The
    ''' printed date format is therefore set by the component's format settings, not here.
    ''' </summary>
    Sub Text37__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text37.TextFormat.Format(CheckExcelValue(sender, Me.tbfc.DATA_FACT))
    End Sub

    Sub Text4__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIF(Me.tbfc.INENG = 1, "TR REG.No.", "Nr.Reg.Com."), True) + ":"
    End Sub

    Sub lblCL__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIF(Me.tbfc.INENG = 1, "Customer", "Client"), True) + ":"
    End Sub

    ''' <summary>
    ''' Only switches the style when wBlue is exactly 1: SteelBlue bold Arial 11.25 text,
    ''' transparent fill, no border. It then explicitly keeps the component enabled. Any other wBlue
    ''' value leaves the designed style.
    ''' </summary>
    Private Sub txtCL_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.wBlue = 1 Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.SteelBlue)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", CType(11.25, Single), FontStyle.Bold), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Customer name straight from the tbfc row. Text46 and Text85 take their values from report
    ''' fields instead.
    ''' </summary>
    Sub txtCL__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.tbfc.DEN_CL, True)
    End Sub

    Sub Text13__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_cf, True)
    End Sub

    Sub Text3__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIF(Me.tbfc.INENG = 1, "Supplier", "Furnizor"), True) + ":"
    End Sub

    ''' <summary>
    ''' Same wBlue = 1 styling as txtCL_Conditions, but at size 12. Text85_Conditions uses the same
    ''' size, so the supplier fields share one emphasis.
    ''' </summary>
    Private Sub Text46_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.wBlue = 1 Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.SteelBlue)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 12, FontStyle.Bold), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Supplier name comes from the var_densoc report field, not from tbfc.
    ''' </summary>
    Sub Text46__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_densoc, True)
    End Sub

    Sub Text29__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIF(Me.tbfc.INENG = 1, "V.A.T. No.", "C.I.F."), True) + ":"
    End Sub

    Sub Text30__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIF(Me.tbfc.INENG = 1, "Address", "Sediul"), True) + ":"
    End Sub

    ''' <summary>
    ''' Returns an empty string in English mode, so the label prints blank rather than being hidden.
    ''' The component still takes its space.
    ''' </summary>
    Sub Text5__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIF(Me.tbfc.INENG = 1, "", "Judetul:"), True)
    End Sub

    ''' <summary>
    ''' Fixed label with no INENG branch, so it prints the same text in both modes.
    ''' </summary>
    Sub Text10__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Capital Social:"
    End Sub

    Sub Text31__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIF(Me.tbfc.INENG = 1, "Bank", "Banca"), True) + ":"
    End Sub

    Sub Text2__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIF(Me.tbfc.INENG = 1, "Series", "SERIA"), True) + ":"
    End Sub

    Sub Text7__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIF(Me.tbfc.INENG = 1, "V.A.T. No.", "C.I.F./CNP"), True) + ":"
    End Sub

    Sub Text27__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIF(Me.tbfc.INENG = 1, "Address", "Sediul"), True) + ":"
    End Sub

    ''' <summary>
    ''' In English mode the label is blank. Otherwise the text comes from the vlblJud field, not a
    ''' literal, so its wording is set elsewhere in the report.
    ''' </summary>
    Sub Text32__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIF(Me.tbfc.INENG = 1, "", vlblJud), True)
    End Sub

    ''' <summary>
    ''' Blank in English mode, like Text5. The account label only prints otherwise.
    ''' </summary>
    Sub Text33__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIF(Me.tbfc.INENG = 1, "", "Contul:"), True)
    End Sub

    Sub Text19__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIF(Me.tbfc.INENG = 1, "No.", "NUMAR"), True) + ":"
    End Sub

    ''' <summary>
    ''' Counterpart of Text135_Conditions: this hides the VAT-rate label when PROCTVAPZ is 1.
    ''' </summary>
    Private Sub Text56_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.tbfc.PROCTVAPZ = 1 Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Appends "%:" so the label ends with a percent sign before the rate value, for example
    ''' "VAT%:" in English mode.
    ''' </summary>
    Sub Text56__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIF(Me.tbfc.INENG = 1, "VAT", "Cota TVA"), True) + "%:"
    End Sub

    Sub Text81__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_NrReg, True)
    End Sub

    Sub Text82__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wLoc, True)
    End Sub

    Sub Text83__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wSediu, True)
    End Sub

    Sub Text84__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wJud, True)
    End Sub

    ''' <summary>
    ''' Same SteelBlue bold size-12 styling as Text46_Conditions when wBlue is 1, applied to the
    ''' wCapSoc value.
    ''' </summary>
    Private Sub Text85_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.wBlue = 1 Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.SteelBlue)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 12, FontStyle.Bold), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' wCapSoc goes through CheckExcelValue and is then formatted with Text85's TextFormat, so the
    ''' number format is defined on the component.
    ''' </summary>
    Sub Text85__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text85.TextFormat.Format(CheckExcelValue(sender, wCapSoc))

    End Sub

    ''' <summary>
    ''' In English mode CONT1 is uppercased first and then "CONT IN" becomes "IBAN" and "LEI"
    ''' becomes "RON". Because the replacements run after ToUpper, they match any original casing.
    ''' For example, "Cont in X lei" becomes "CONT IN X LEI" and then "IBAN X RON". "LEI" is
    ''' replaced wherever it occurs, even inside a longer word. Otherwise CONT1 prints unchanged.
    ''' IIF evaluates both arguments, so the conversion chain runs whatever INENG is.
    ''' </summary>
    Sub Text86__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIF(Me.tbfc.INENG = 1, _
                                       Me.tbfc.CONT1.ToString.ToUpper.Replace("CONT IN", "IBAN").Replace("LEI", "RON"), _
                                       Me.tbfc.CONT1), True)
    End Sub

    Sub Text87__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.tbfc.BANCA1, True)
    End Sub

    Sub Text89__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.tbfc.CIF, True)
    End Sub

    ''' <summary>
    ''' Customer-side copy of Text4's label. The English text differs only by a space after "REG.".
    ''' </summary>
    Sub Text26__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIF(Me.tbfc.INENG = 1, "TR REG. No.", "Nr.Reg.Com."), True) + ":"
    End Sub

    Sub Text90__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.tbfc.NR_REGCM, True)
    End Sub

    Sub Text91__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.tbfc.LOCALITATE, True)
    End Sub

    Sub Text92__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.tbfc.ADRESA, True)
    End Sub

    Sub Text93__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.tbfc.JUDET, True)
    End Sub

    Sub Text94__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIF(Me.tbfc.INENG = 1, "Bank", "Banca"), True) + ":"
    End Sub

    Sub Text95__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.tbfc.CONT, True)
    End Sub

    Sub Text96__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.tbfc.BANCA, True)
    End Sub

    Sub Text97__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.tbfc.SERIE, True)
    End Sub

    ''' <summary>
    ''' Currency label. The currency value itself comes from the vMoneda field in Text116.
    ''' </summary>
    Sub Text115__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIF(Me.tbfc.INENG = 1, "Currency", "Moneda"), True) + ":"
    End Sub

    Sub Text116__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vMoneda, True)
    End Sub

    Sub txtInfcontr__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.tbfc.CONTRACT, True)
    End Sub

    Sub Text125__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.tbfc.NR_FACT, True)
    End Sub

    ''' <summary>
    ''' The second-account bank label, the account (Text127) and the bank name (Text128) are all
    ''' disabled when CONT2 is an empty string. The three conditions must stay identical so the row
    ''' hides as a unit.
    ''' </summary>
    Private Sub Text126_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.tbfc.CONT2 = "" Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Sub Text126__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIF(Me.tbfc.INENG = 1, "Bank", "Banca"), True) + ":"
    End Sub

    Private Sub Text127_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.tbfc.CONT2 = "" Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same English-mode conversion as Text86 (uppercase, then "CONT IN" to "IBAN" and "LEI" to
    ''' "RON"), applied to CONT2. It only prints when CONT2 is non-empty, because of
    ''' Text127_Conditions.
    ''' </summary>
    Sub Text127__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIF(Me.tbfc.INENG = 1,
                                       Me.tbfc.CONT2.ToString.ToUpper.Replace("CONT IN", "IBAN").Replace("LEI", "RON"),
                                       Me.tbfc.CONT2), True)
    End Sub

    ''' <summary>
    ''' The bank name for the second account is hidden based on CONT2, not BANCA2. So a filled
    ''' BANCA2 with an empty CONT2 still does not print.
    ''' </summary>
    Private Sub Text128_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.tbfc.CONT2 = "" Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Sub Text128__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.tbfc.BANCA2, True)
    End Sub

    ''' <summary>
    ''' Hides the third account value when CONT3 is an empty string. Its label, Text146, is governed
    ''' by BANCA3 instead, so the two can appear independently.
    ''' </summary>
    Private Sub Text145_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.tbfc.CONT3 = "" Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same uppercase-and-replace conversion as Text86 and Text127, applied to CONT3 in English
    ''' mode.
    ''' </summary>
    Sub Text145__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIF(Me.tbfc.INENG = 1,
                                       Me.tbfc.CONT3.ToString.ToUpper.Replace("CONT IN", "IBAN").Replace("LEI", "RON"),
                                       Me.tbfc.CONT3), True)
    End Sub

    ''' <summary>
    ''' The third bank label is disabled when BANCA3 is an empty string. Unlike the second account's
    ''' group, this test is on the bank field rather than on CONT3.
    ''' </summary>
    Private Sub Text146_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.tbfc.BANCA3 = "" Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Bank label for the third account. It shares its text with Text31, Text94 and Text126, so
    ''' changing the wording means updating all four.
    ''' </summary>
    Sub Text146__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIF(Me.tbfc.INENG = 1, "Bank", "Banca"), True) + ":"
    End Sub

End Class
