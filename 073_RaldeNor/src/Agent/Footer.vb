' Models the closing record of a fixed-layout text line. Three string parts are stored and then
' joined by ToString behind a zero prefix and a fixed "1" marker.
Namespace Agent
Public Class Footer
    Private m_idConventie As String
    Private m_Suma As String
    Private m_Data As String
    ''' <summary>
    ''' No type is declared here, so the property takes any value. That value is converted to String
    ''' when it is stored in m_idConventie.
    ''' </summary>
    Public Property idConventie()
        Get
            Return m_idConventie
        End Get
        Set(ByVal value)
            m_idConventie = value
        End Set
    End Property

    Property Suma() As String
        Get
            Return m_Suma
        End Get
        Set(ByVal value As String)
            m_Suma = value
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

    Public Overrides Function ToString() As String
        ' The parts are joined with no padding or separators, so callers must supply them already
        ' at their final width. An unset part adds nothing, because & treats Nothing as an empty
        ' string.
        Return StrDup(9, "0") & m_idConventie & m_Suma & "1" & m_Data

    End Function
End Class
End Namespace
