' Supplies the values and visibility rules for the components of a Stimulsoft invoice report:
' company header, bank and contact lines, a document title, item-line columns, VAT fields and a
' receipt section. Each *_GetValue handler sets e.Value when its component renders, mostly by
' passing a field of tbfc, wtbl or a report variable through the report's ToString,
' CheckExcelValue and TextFormat helpers. Each *_Conditions handler tests fields and, when the
' test holds, restyles its sender and disables it so it drops out of the output. Handlers that
' read wtbl see whichever row it holds at render time, so their results can change from line to
' line.
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Dictionary
Imports Stimulsoft.Base.Drawing
Imports Microsoft.VisualBasic
Imports System.Drawing

Partial Public Class Lista_factura
    Inherits StiReport

#Region " Report Fields "




#End Region


#Region " DataSource "
#End Region

    ''' <summary>
    ''' All the *_Conditions handlers below share this hide pattern: when the test holds, the sender
    ''' gets red text, a transparent fill, Arial 8 regular, no border and Enabled = False, and the
    ''' disable is what keeps it off the page. This test is an exact comparison with the empty
    ''' string, so a BANCA3 holding only spaces keeps the component visible, while Nothing counts as
    ''' empty under Visual Basic string comparison.
    ''' </summary>
    Private Sub Text148_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.tbfc.BANCA3 = "" Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8, FontStyle.Regular), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text148__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.tbfc.BANCA3, True)
    End Sub

    ''' <summary>
    ''' Same hide pattern, keyed on CONT4 alone; as with BANCA3, only an empty string or Nothing
    ''' hides it, not whitespace.
    ''' </summary>
    Private Sub Text150_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.tbfc.CONT4 = "" Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8, FontStyle.Regular), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text150__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.tbfc.CONT4, True)
    End Sub


    ''' <summary>
    ''' Text151 and Text152 both test BANCA4, so the bank label and its value appear or vanish
    ''' together; change both conditions if either changes.
    ''' </summary>
    Private Sub Text151_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.tbfc.BANCA4 = "" Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8, FontStyle.Regular), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text151__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' INENG = 1 gives "Bank" and any other value gives "Banca"; the colon is appended after
        ' ToString, so it is present in both cases.
        e.Value = Me.ToString(sender, Me.IIF(Me.tbfc.INENG = 1, "Bank", "Banca"), True) & ":"
    End Sub

    Private Sub Text152_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.tbfc.BANCA4 = "" Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8, FontStyle.Regular), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text152__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.tbfc.BANCA4, True)
    End Sub


    Public Sub Text8__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Title selection traced: INENG = 1 with wtip_fc = 2 gives "NOTICE", with wtip_fc = 1
        ' gives "PROFORMA INVOICE", and with any other wtip_fc gives "INVOICE"; when INENG is not
        ' 1, wtip_fc is ignored and wden_fc is shown as is. Every branch is evaluated because IIF
        ' is a function call.
        e.Value = Me.ToString(sender, Me.IIF(Me.tbfc.INENG = 1, Me.IIF(wtip_fc = 2, "NOTICE", Me.IIF(wtip_fc = 1, "PROFORMA ", "") & "INVOICE"), wden_fc), True)
    End Sub

    ''' <summary>
    ''' Hides the panel when any one of three tests holds: var_an converted to Integer is below 2013
    ''' (so 2012 hides it and 2013 does not), wIsAviz is True, or wPart is "TALTEDEX" together with
    ''' APL_TI equal to "NU". Visual Basic Or and And evaluate both sides, so every operand is read
    ''' each time.
    ''' </summary>
    Private Sub Panel4_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If CType(Me.var_an, Integer) < 2013 Or Me.wIsAviz = True Or (Me.wPart = "TALTEDEX" And Me.tbfc.APL_TI = "NU") Then
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Private Sub Text154_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Unlike the bank checks, APL_TI is trimmed first, so a value of only spaces also hides
        ' the component.
        If StiFunctionsStrings.Trim(Me.tbfc.APL_TI) = "" Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8, FontStyle.Regular), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text154__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.tbfc.APL_TI, True)
    End Sub


    Private Sub Text88_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Text88 hides when PROCTVAPZ = 1, while Text132 hides when PROCTVAPZ = 0, so for those
        ' two values the single COTATVA figure and the per-line percentage column replace each
        ' other.
        If Me.tbfc.PROCTVAPZ = 1 Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8, FontStyle.Regular), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text88__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The value goes through CheckExcelValue and then Text88's own TextFormat, so how the rate
        ' is displayed is set on the component, not here.
        e.Value = Text88.TextFormat.Format(Me.CheckExcelValue(sender, Me.tbfc.COTATVA))
    End Sub

    Private Sub Text77_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Hidden for any wtip_fc above 0 (the proforma and notice cases chosen in Text8) or when
        ' the invoice date equals the due date, where showing a due date would repeat the invoice
        ' date.
        If Me.wtip_fc > 0 Or Me.tbfc.DATA_FACT = Me.tbfc.DATASCAD Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8, FontStyle.Regular), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text77__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' In .NET the "/" in "dd/MM/yyyy" stands for the current culture's date separator, so
        ' under a culture that uses dots the date prints with dots even though the pattern
        ' contains slashes.
        e.Value = Me.ToString(sender, Me.IIF(Me.tbfc.INENG = 1, "Payment due date", "Data scadenta") & ":  " & Me.tbfc.DATASCAD.ToString("dd/MM/yyyy"), True)
    End Sub

    Public Sub Text162__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Tel.,e-mail:"
    End Sub

    Public Sub Text163__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.wTel, True)
    End Sub

    Public Sub txtPcLuc__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.vPunctLc, True)
    End Sub

    Public Sub GroupHeader1_BeforePrint(sender As System.Object, e As System.EventArgs)
    End Sub

    Private Sub Data1_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Data1 hides when CUCH = 2 and Panel1 hides when CUCH = 0, so CUCH = 0 shows only Data1,
        ' CUCH = 2 shows only Panel1, and CUCH = 1 shows both.
        If Me.tbfc.CUCH = 2 Then
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Private Sub Text18_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        ' INVIZF > 0 on the current row hides this quantity cell, and the same test hides the
        ' value, price, unit, position and VAT cells, so a flagged row keeps only its description
        ' text unless INVIZF is above 1 (see Text12).
        If Me.wtbl.INVIZF > 0 Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8, FontStyle.Regular), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text18__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Rows with ID_PROD 1 or 2 print a quantity of 0 instead of CANTITATE; the 0D literal
        ' keeps that branch a Decimal so the same TextFormat applies to both branches.
        e.Value = Text18.TextFormat.Format(Me.CheckExcelValue(sender, Me.IIF(Me.wtbl.ID_PROD = 1L Or Me.wtbl.ID_PROD = 2L, 0D, Me.wtbl.CANTITATE)))
    End Sub

    Private Sub Text47_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        ' wAvizFPrI hides the value and price cells (Text47, Text60) for every row, but leaves
        ' quantity and unit visible.
        If Me.wtbl.INVIZF > 0 Or Me.wAvizFPrI = True Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8, FontStyle.Regular), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text47__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' A nonzero VALPOZ is printed as stored even if it differs from price times quantity; only
        ' when VALPOZ is 0 is the value computed, for example PRET_EA 1.5 and CANTITATE 3 give
        ' 4.5. Math.Round with two decimals uses its default round-half-to-even rule for
        ' midpoints.
        e.Value = Text47.TextFormat.Format(Me.CheckExcelValue(sender, Me.IIF(Me.wtbl.VALPOZ <> 0, Me.wtbl.VALPOZ, Math.Round(Me.wtbl.PRET_EA * Me.wtbl.CANTITATE, 2))))
    End Sub

    Private Sub Text60_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.wtbl.INVIZF > 0 Or Me.wAvizFPrI = True Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8, FontStyle.Regular), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text60__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The format is assembled at run time from wFormatPretFtva: if it held "N4", the pattern
        ' becomes "{0:N4}" and 12.5 prints as 12.5000 with the culture's separators. This cell
        ' skips CheckExcelValue and Text60's TextFormat, unlike the value cell.
        e.Value = String.Format("{0:" & Me.wFormatPretFtva & "}", Me.wtbl.PRET_EA)
    End Sub

    Private Sub Text62_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.wtbl.INVIZF > 0 Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8, FontStyle.Regular), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text62__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.wtbl.UM, True)
    End Sub

    Private Sub Text12_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Only INVIZF exactly 1 hides the description; other positive values hide the numeric
        ' cells but still print it.
        If Me.wtbl.INVIZF = 1 Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8, FontStyle.Regular), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text12__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The trailing vbNewLine adds an empty line after the description text.
        e.Value = Me.ToString(sender, Me.wtbl.DPRODUS, True) & vbNewLine
    End Sub

    Private Sub Text61_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.wtbl.INVIZF > 0 Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8, FontStyle.Regular), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text61__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The position number gets a period appended, so POZVIS 3 prints as "3.".
        e.Value = Me.ToString(sender, Me.wtbl.POZVIS, True) & "."
    End Sub

    Private Sub Text45_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Hidden when any of four tests holds, including a COTATVA of 0 or a non-empty TXTTVA; in
        ' the TXTTVA case Text132 prints that text in place of the VAT amount.
        If Me.wtbl.INVIZF > 0 Or Me.tbfc.COTATVA = 0 Or Me.wNcolTvaAviz = True Or Me.wtbl.TXTTVA <> "" Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8, FontStyle.Regular), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text45__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text45.TextFormat.Format(Me.CheckExcelValue(sender, Me.wtbl.TVAPOZ))
    End Sub

    Private Sub Text132_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.tbfc.PROCTVAPZ = 0 Or Me.wtbl.INVIZF > 0 Or Me.wIsAviz = True Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 8, FontStyle.Regular), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text132__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' With TXTTVA empty, the percentage is left-padded to three characters: P_TVA_E 9 gives
        ' "9%" and then " 9%", while 19 gives "19%" with no padding; a non-empty TXTTVA is shown
        ' as is instead.
        e.Value = Me.ToString(sender, Me.IIF(Me.wtbl.TXTTVA = "", (Me.wtbl.P_TVA_E.ToString & "%").PadLeft(3, " "c), Me.wtbl.TXTTVA), True)
    End Sub

    Private Sub Panel1_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Panel1 is the counterpart of Data1 under the CUCH rule described there.
        If Me.tbfc.CUCH = 0 Then
            CType(sender, IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Image2__GetImageData(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetImageDataEventArgs)
        ' The logo comes straight from wLogoImg, so whatever that variable holds when the page
        ' renders is what the image shows.
        e.Value = Me.wLogoImg
    End Sub

    Public Sub Text119__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Fixed header captions; the values beside them come from report variables such as
        ' var_densoc, wLoc, wSediu and wJud.
        e.Value = "UNITATEA:"
    End Sub

    Public Sub Text120__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.var_densoc, True)
    End Sub

    Public Sub Text129__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "SEDIUL:"
    End Sub

    Public Sub Text130__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.wLoc, True)
    End Sub

    Public Sub Text131__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.wSediu, True)
    End Sub

    Public Sub Text133__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "JUDETUL:"
    End Sub

    Public Sub Text134__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.wJud, True)
    End Sub


    Public Sub Text143__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Customer address line built by plain concatenation of tbfc fields with fixed spacing,
        ' without the ToString helper the other cells use.
        e.Value = "Loc.:  " & tbfc.LOCALITATE & "   " & tbfc.ADRESA & " , Judet: " & tbfc.JUDET
    End Sub

    Public Sub Text147__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Amount for the receipt section, taken from tbfc.wTotSumaW as prepared before rendering.
        e.Value = Me.ToString(sender, Me.tbfc.wTotSumaW, True)
    End Sub

    Public Sub Text109__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Fixed receipt captions; the receipt's variable parts are wDATA_CHIT, wNR_CHIT, DEN_CL,
        ' NR_FACT and wTotSumaW.
        e.Value = "CHITANTA"
    End Sub

    Public Sub Text110__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "DATA"
    End Sub

    Public Sub Text111__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Am primit de la "
    End Sub

    Public Sub Text112__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Adresa "
    End Sub

    Public Sub Text114__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "adica "
    End Sub


    Public Sub Text117__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Reprezentand "
    End Sub


    Public Sub Text122__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The receipt date goes through CheckExcelValue and Text122's TextFormat, so its display
        ' pattern is set on the component rather than being the fixed "dd/MM/yyyy" used for the
        ' due date.
        e.Value = Text122.TextFormat.Format(Me.CheckExcelValue(sender, Me.tbfc.wDATA_CHIT))
    End Sub

    Public Sub Text123__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "din "
    End Sub

    Public Sub Text74__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Suma de"
    End Sub

    Public Sub Text59__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.tbfc.wNR_CHIT, True)
    End Sub

    Public Sub Text63__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Registration labels paired with var_NrReg, var_cf and wCapSoc; the capital value is
        ' formatted by Text69's TextFormat.
        e.Value = "Nr.Reg.Com.:"
    End Sub


    Public Sub Text64__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.var_NrReg, True)
    End Sub


    Public Sub Text65__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.var_cf, True)
    End Sub

    Public Sub Text66__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "C.I.F.:"
    End Sub


    Public Sub Text68__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "CAPITAL SOCIAL:"
    End Sub


    Public Sub Text69__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text69.TextFormat.Format(Me.CheckExcelValue(sender, Me.wCapSoc))
    End Sub


    Public Sub Text70__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.tbfc.DEN_CL, True)
    End Sub

    Public Sub Text72__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The invoice number follows a fixed run of five spaces inside the literal, so its
        ' position depends on that spacing rather than on the layout.
        e.Value = "contravaloare factura nr.     " & Me.ToString(sender, Me.tbfc.NR_FACT, True)
    End Sub

End Class
