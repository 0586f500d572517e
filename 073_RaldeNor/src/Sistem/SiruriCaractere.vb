Imports System.Text.RegularExpressions

Namespace Sistem
    Public Class SiruriCaractere
        ' Overload for Chr() as in VB
        Public Shared Function Chr(ByVal p_intByte As Integer) As String
            Dim l_bytAsciiByte() As Byte

            ' Only a single byte is converted, hence the 0-255 range.
            If p_intByte < 0 OrElse p_intByte > 255 Then
                Throw New ArgumentOutOfRangeException("p_intByte", p_intByte, _
                    "Functia chr() implementata nu accepta decat un intreg in intervalul 0-255.")
            End If

            l_bytAsciiByte = New Byte(0) {}
            l_bytAsciiByte(0) = CType(p_intByte, Byte)

            ' The byte is decoded with the ANSI code page of the VB file calls (CodPaginaAnsi), so
            ' the character returned depends on system settings.
            Return CodPaginaAnsi().GetString(l_bytAsciiByte)
        End Function

        ' The single-byte code page FileOpen/InputString/FilePut use: the machine's default ANSI
        ' one, or, where that is not single-byte (Mono under a UTF-8 locale), the current
        ' culture's ANSI code page, which is the one Mono's VB file calls use.
        Private Shared Function CodPaginaAnsi() As System.Text.Encoding
            If System.Text.Encoding.Default.IsSingleByte Then Return System.Text.Encoding.GetEncoding(System.Text.Encoding.Default.WindowsCodePage)
            Return System.Text.Encoding.GetEncoding(Globalization.CultureInfo.CurrentCulture.TextInfo.ANSICodePage)
        End Function

        Overloads Shared Function Asc(ByVal p_strChar As String) As Integer
            Dim l_bytAsciiByte() As Byte
            Dim l_achrChars() As Char

            ' Exactly one character is required; empty or longer text throws.
            If p_strChar.Length <> 1 Then
                Throw New ArgumentOutOfRangeException("p_strChar", p_strChar, _
                    "Functia asc() implementata nu accepta ca paramentru decat maxim 1 caracter.")
            End If

            l_achrChars = New Char(0) {}
            l_achrChars(0) = System.Convert.ToChar(p_strChar)

            l_bytAsciiByte = CodPaginaAnsi().GetBytes(l_achrChars)

            ' Returns the first byte of the character as encoded in that same ANSI code page.
            Return CType(l_bytAsciiByte(0), Integer)
        End Function

        '
        ' Functia PadL, similara PadL din VFP, aduaga la inceputul sirului cu acelas caracter
        ' de N ori
        ' 
        Function PadL(ByVal strText As String, ByVal intTimes As Int64, ByVal intCharPad As String) As String
            ' A zero or negative count leaves the text unchanged, and a longer pad string is
            ' repeated whole. For example, PadL("7", 2, "0") gives "007".
            If intTimes > 0 Then
                For intI As Int64 = 1 To intTimes
                    strText = intCharPad & strText
                Next
            End If

            Return strText
        End Function

        '
        ' Functia PadR, similara PadR din VFP, adauga la sfarsitul sirului acelasi caracter
        ' de N ori
        '
        Function PadR(ByVal strText As String, ByVal intTimes As Int64, ByVal intCharPad As String) As String
            ' Follows the same rules as PadL but appends, so PadR("7", 2, "0") gives "700".
            If intTimes > 0 Then
                For intI As Int64 = 1 To intTimes
                    strText += intCharPad
                Next
            End If

            Return strText
        End Function

        '
        ' Functia IntelegeSuma : Primeste ca parametru o valoare numerica (ca text) și
        '                  : va returna valoarea sa ca numar real, compusa din partea intreaga si zecimalele de dupa virgula.
        '                  : Exemplul : Suma = 2,96 atunci va returna valoarea 2.96 (in dublu).
        Public Shared Function IntelegeSuma(ByVal Suma As String) As Double
            Try
                Suma = Suma.Trim
                ' Returns -1 for text that IsNumeric rejects and for any exception, and returns 0
                ' when Val reads zero.
                If Not IsNumeric(Suma) Then
                    Return -1
                ElseIf Val(Suma.Replace(",", ".")) = 0 Then
                    Return 0
                End If

                Dim Intreg As String = "", Zecimale As String = ""
                ' The position is 1-based. -1 means there is no separator, or more than one.
                Dim intLocatieVirgula As Integer = GasesteVirgula(Suma)
                If intLocatieVirgula = -1 Then
                    Zecimale = "0"
                    Intreg = Suma
                    Return CDbl(Intreg)
                Else
                    ' For "12,5" the comma is at 3, so Zecimale is "5", Intreg is "12", and the
                    ' result is 12 + 5 / 10^1 = 12.5.
                    Zecimale = Mid(Suma, intLocatieVirgula + 1)
                    Intreg = Mid(Suma, 1, Suma.Length - Zecimale.Length - 1)
                End If

                Return CDbl(Intreg) + CDbl(Zecimale) / Math.Pow(10, Zecimale.Length)
            Catch ex As Exception
                Return -1
            End Try
        End Function

        Public Shared Function GasesteVirgula(ByVal Suma As String) As Integer
            Dim Cifre() As String = {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "0"}
            Dim intLungime As Integer, countZeci As Integer, intPozitie As Integer, intCifra As String

            intLungime = Suma.Length

            ' Scans right to left, so intPozitie ends at the leftmost counted character. That
            ' position is returned only when exactly one was counted.
            While intLungime >= 1
                intCifra = Array.BinarySearch(Cifre, Mid(Suma, intLungime, 1))
                If intCifra = -1 Then
                    countZeci += 1
                    intPozitie = intLungime
                End If

                intLungime -= 1
            End While

            If countZeci = 1 Then
                Return intPozitie
            End If

            Return -1
        End Function

        ' Functia EliminaBackslash sterge ultimul caracter "\" daca exista
        Public Shared Function EliminaBackslash(ByVal sText As String) As String
            ' TrimEnd removes every trailing backslash, so "C:\a\\" becomes "C:\a".
            Return sText.TrimEnd("\")
        End Function

        Public Shared Function CautaSirInText(ByVal sir As String, ByVal text As String) As Integer
            ' sir is a regular expression, not literal text, so "." or "(" keep their pattern
            ' meaning. An invalid pattern throws.
            Dim expRegul As New Regex(sir)
            Dim Objmatches As MatchCollection = expRegul.Matches(text)

            Dim intCount As Integer = 0
            For Each obj As Match In Objmatches
                intCount += 1
            Next

            Return intCount
        End Function
    End Class
End Namespace
