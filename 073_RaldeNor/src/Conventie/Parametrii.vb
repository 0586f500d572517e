' Holds the settings of one Conventie record: its identifier, currency, company name and two
' file-name masks for F2 .dat files. Setting the identifier rebuilds the identifier-specific mask.
' The second mask matches F2 files for any identifier. Currency checks compare against a fixed
' list of codes.
Namespace Conventie

    Public Class Parametrii
        ''' <summary>
        ''' valutaEsteValida checks against this fixed list, and the Valute property returns this
        ''' same array reference.
        ''' </summary>
        Private m_Valute As String() = New String() {"RON", "EUR", "USD"}
        Private m_Id As String
        Private m_Valuta As String
        Private m_NumeSocietate As String
        Private m_MascaFisierF2Conv As String
        ''' <summary>
        ''' Each "?" matches exactly one character, so this default matches any six-character middle
        ''' segment; changing IdConventie never touches it.
        ''' </summary>
        Private m_MascaOriceFisierF2Conv As String = "F2_*_??????_*.dat"
        Public ReadOnly Validari As New Validari

        Public Property IdConventie() As String
            Get
                Return m_Id
            End Get
            Set(ByVal value As String)
                m_Id = value
                ' The numeric id is padded to six digits and placed in the mask, e.g. "42" gives
                ' "F2_*_000042_*.dat"; this replaces any mask assigned earlier through
                ' MascaFisierF2.
                m_MascaFisierF2Conv = "F2_*_" & Format(CLng(value), "00000#") & "_*.dat"
            End Set
        End Property

        Public Property Valuta() As String
            Get
                Return m_Valuta
            End Get
            Set(ByVal value As String)
                m_Valuta = value
            End Set
        End Property

        Public ReadOnly Property Valute() As String()
            Get
                Return m_Valute
            End Get
        End Property

        Public Property NumeSocietate() As String
            Get
                Return m_NumeSocietate
            End Get
            Set(ByVal value As String)
                m_NumeSocietate = value
            End Set
        End Property

        Public Property MascaFisierF2() As String
            Get
                Return m_MascaFisierF2Conv
            End Get
            Set(ByVal value As String)
                m_MascaFisierF2Conv = value
            End Set
        End Property

        Public Property MascaOriceFisierF2() As String
            Get
                Return m_MascaOriceFisierF2Conv
            End Get
            Set(ByVal value As String)
                m_MascaOriceFisierF2Conv = value
            End Set
        End Property

        Public Function valutaEsteValida(valuta As String) As Boolean
            ' Null or empty input is rejected before any search.
            If (valuta Is Nothing OrElse valuta.Length = 0) Then Return False

            Dim lista As String()
            ' The comparison is exact and case-sensitive, so "EUR" passes and "eur" does not.
            lista = Array.FindAll(Valute, (Function(valu As String) valu = valuta))

            Return IIf(lista.Length > 0, True, False)
        End Function
    End Class

End Namespace
