' Defines event argument classes that carry an output file name, a progress integer or an
' exception. It also defines ExportParam, a settings holder for an export run: the target file,
' whether only amounts above zero are kept, whether fields are quoted, and the delimiter.
Namespace Export

    Public Class ExportArgs : Inherits EventArgs
        Public ReadOnly Filename As String
        Sub New(ByVal _filename As String)
            Filename = _filename
        End Sub
    End Class

    Public Class ExportProgresArgs : Inherits EventArgs
        Public ReadOnly Progres As Integer
        Sub New(ByVal _progress As Integer)
            Progres = _progress
        End Sub
    End Class

    Public Class EroareExportArgs : Inherits EventArgs
        ''' <summary>
        ''' The exception is passed through as-is, so handlers can inspect its type and inner
        ''' exceptions.
        ''' </summary>
        Public ReadOnly Eroare As System.Exception
        Sub New(ByVal _eroare As System.Exception)
            Eroare = _eroare
        End Sub
    End Class

    Public Class ExportParam
        Private m_Fisier As String
        Private m_Ghilimele As Boolean
        ''' <summary>
        ''' Keeps "," when the two-argument constructor is used.
        ''' </summary>
        Private m_Delimitator As String = ","
        Private m_NumaiSumeMaiMariCaZero As Boolean

        ''' <summary>
        ''' This constructor leaves quoting off (False) and the delimiter at ",".
        ''' </summary>
        Sub New(ByVal _fisier As String, ByVal _numaisumemaimaricazero As Boolean)
            m_Fisier = _fisier
            m_NumaiSumeMaiMariCaZero = _numaisumemaimaricazero
        End Sub

        ''' <summary>
        ''' This constructor sets every option explicitly. The delimiter is stored as given, with no
        ''' check for empty or Nothing.
        ''' </summary>
        Sub New(ByVal _fisier As String, ByVal _numaisumemaimaricazero As Boolean, ByVal _ghilimele As Boolean, ByVal _delimitator As String)
            m_Fisier = _fisier
            m_NumaiSumeMaiMariCaZero = _numaisumemaimaricazero
            m_Ghilimele = _ghilimele
            m_Delimitator = _delimitator
        End Sub

        Public Property Fisier() As String
            Get
                Return m_Fisier
            End Get
            Set(ByVal value As String)
                m_Fisier = value
            End Set
        End Property

        ''' <summary>
        ''' This flag is only stored here; any code that filters amounts by it reads this property.
        ''' </summary>
        Public Property NumaiSumeMaiMariCaZero() As Boolean
            Get
                Return m_NumaiSumeMaiMariCaZero
            End Get
            Set(ByVal value As Boolean)
                m_NumaiSumeMaiMariCaZero = value
            End Set
        End Property

        Public Property GhilimeleCampuri() As Boolean
            Get
                Return m_Ghilimele
            End Get
            Set(ByVal value As Boolean)
                m_Ghilimele = value
            End Set
        End Property

        Public Property Delimitator() As String
            Get
                Return m_Delimitator
            End Get
            Set(ByVal value As String)
                m_Delimitator = value
            End Set
        End Property
    End Class
End Namespace
