' Models the opening record of a fixed-layout text line. Four string parts are stored, and
' ToString joins them between fixed markers. Only the line count is padded to a fixed width.
Namespace Agent
Public Class Header
    Private m_idConventie As String
    Private m_Valuta As String
    Private m_Data As String
    Private m_NumarLinii As String
    Property idConventie() As String
        Get
            Return m_idConventie
        End Get
        Set(ByVal value As String)
            m_idConventie = value
        End Set
    End Property

    Property Valuta() As String
        Get
            Return m_Valuta
        End Get
        Set(ByVal value As String)
            m_Valuta = value
        End Set
    End Property

    Property Data() As String
        Get
            Return m_Data
        End Get
        Set(ByVal value As String)
            m_Data = value
        End Set
    End Property

    Property NumarLinii() As String
        Get
            Return m_NumarLinii
        End Get
        Set(ByVal value As String)
            m_NumarLinii = value
        End Set
    End Property

    Public Overrides Function ToString() As String
        ' NumarLinii is left-padded with zeros to six characters, since 7 - (Length + 1) is 6 -
        ' Length. For example, "42" gets four zeros and becomes "000042", which is then followed
        ' by the "2" marker. NumarLinii must be set before this runs, and a value longer than six
        ' characters gives StrDup a negative count.
        Return StrDup(9, "0") & m_idConventie & m_Valuta & "1" & m_Data & StrDup((7 - (m_NumarLinii.Length + 1)), "0") & m_NumarLinii & "2"
    End Function


End Class
End Namespace
