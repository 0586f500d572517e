' Holds shared validation helpers. One normalises an identifier to six digits. The other checks an
' IBAN's length, optionally requires the substring "BRDE", and applies the mod-97 check digit
' test. The nested Iban class supplies the expected lengths as enum values.
Namespace Conventie

Public Class Validari
    Public Shared Function validareIdConventie(ByVal id As String) As String
        ' An empty string, a non-numeric value, more than six characters, a negative value or zero
        ' all give "". Otherwise the value is zero-padded, e.g. "42" becomes "000042".
        If (id.Length = 0 Or Not IsNumeric(id) Or id.Length > 6) OrElse (CDbl(id) < 0) OrElse (id = "000000" Or CInt(id) = 0) Then
            Return ""
        Else
            validareIdConventie = Format$(CInt(id), "00000#")
        End If
    End Function

    Public Class Iban

        ''' <summary>
        ''' Each member's value is the IBAN length that validareContIBan compares against the
        ''' input's length.
        ''' </summary>
        Enum LungimiIban
            Andora = 24
            Austria = 20
            Belgia = 16
            Bosnia_si_Hertegovina = 20
            Bulgaria = 22
            Croatia = 21
            Cipru = 28
            Danemarca = 18
            Elvetia = 21
            Estonia = 20
            Finlanda = 18
            Franta = 27
            Germania = 22
            Gibraltar = 23
            Grecia = 27
            Groenlanda = 18
            Insulele_Feroe = 18
            Islanda = 26
            Irlanda = 22
            Israel = 23
            Italia = 27
            Letonia = 21
            Liechtenstein = 21
            Lituania = 20
            Luxemburg = 20
            Macedonia = 19
            Malta = 31
            Marea_Britanie = 22
            Mauritius = 30
            Monaco = 27
            Muntenegru = 22
            Norvegia = 15
            Olanda = 18
            Polonia = 28
            Portugalia = 25
            Republica_Ceha = 24
            Republica_Slovaca = 24
            Romania = 24
            San_Marino = 27
            Serbia = 22
            Slovenia = 19
            Spania = 24
            Suedia = 24
            Tunisia = 24
            Turcia = 26
            Ungaria = 28
        End Enum
    End Class

    Public Shared Function validareContIBan(ByVal Iban As String, ByVal tara As Iban.LungimiIban, ByVal AcceptaNumaiConturiPRISAVIK As Boolean) As Boolean
        'cf. ISO 13616 mod 97 (12.06.2008)

        Dim I As Integer
        Dim P, Id As String

        ' The enum value is used directly as the required character count.
        If Iban.Length <> tara Then Return False

        If AcceptaNumaiConturiPRISAVIK Then
            If Iban.Contains("BRDE") = False Then Return False
        End If

        'operatia cf. Appendix B
        For I = 1 To 5
            P = RTrim$(Left$(Iban, I * 4 + 1))
            If Len(P) = 4 * I Then
                Iban = P & Right$(Iban, 29 - I * 5)
            End If
        Next I
        ' Moves the first four characters to the end. The loop below runs over every character
        ' of the account.
        Iban = Right$(Iban, Iban.Length - 4) & Left$(Iban, 4)
        ' Each character maps to its index in the table, so digits keep their value and A–Z become
        ' 10–35. The first character seeds the running remainder.
        Id = LTrim$(Str$(InStr(1, "0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZ", Left$(Iban, 1), vbBinaryCompare) - 1))

        For I = 2 To Iban.Length
            ' The remainder so far is concatenated with the next character's value and reduced mod
            ' 97, which keeps the number small. For example, remainder "5" followed by "A" gives
            ' "510", and 510 mod 97 = 25.
            P = Id & LTrim$(Str$(InStr(1, "0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZ", Mid$(Iban, I, 1), vbBinaryCompare) - 1))
            Id = LTrim$(Str$(Val(P) Mod 97))
        Next I
        ' The account passes only when the final remainder is 1.
        Return IIf(Id = "1", True, False)
    End Function

End Class
End Namespace
