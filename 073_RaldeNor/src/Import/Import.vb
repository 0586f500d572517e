' Holds the event-argument classes for progress, state, file, import and IBAN-check notices, plus
' line-format and amount checks for imported text. It also defines the state and import-type
' enumerations and the containers for imported rows and their errors. Data collects Camp rows and
' EroareImportDate entries for one import type, and Verificari judges whether a raw line or amount
' is usable.
Imports RaldeNor.Sistem

Namespace Import

	Public Class ProgresArgs
		Inherits EventArgs
		Public ReadOnly Progres As Integer

		Sub New(ByVal _progress As Integer)
			Progres = _progress
		End Sub
	End Class
	Public Class StareArgs
		Inherits EventArgs
		Public ReadOnly Stare As Procesare.Stare

		Sub New(ByVal _stare As Procesare.Stare)
			Stare = _stare
		End Sub
	End Class
	Public Class FisierArgs
		Inherits EventArgs
		Public ReadOnly Fisier As String
		Public ReadOnly CaleCompleta As String

		Sub New(ByVal _calefisier As String)
			' Fisier keeps only the name part, so "dir\a.txt" gives "a.txt", while CaleCompleta
			' keeps the text as given.
			Fisier = System.IO.Path.GetFileName(_calefisier)
			CaleCompleta = _calefisier
		End Sub
	End Class
	Public Class ImportArgs
		Inherits EventArgs
		Public ReadOnly IdConventieEronat As String
		Public ReadOnly NumarLinie As Integer
        Public ReadOnly Succes As Boolean

        ''' <summary>
        ''' Sets only Succes. The other constructor leaves Succes False and records the line number
        ''' and id.
        ''' </summary>
        Sub New(ByVal _succes As Boolean)
            Succes = _succes
        End Sub

		Sub New(ByVal _numarLinie As Integer, ByVal _ideronat As String)
			IdConventieEronat = _ideronat
			NumarLinie = _numarLinie
		End Sub
	End Class

    Public Class ImportParam
        Private m_Fisier As String
        Private m_IdConventie As String

        Public Property Fisier() As String
            Get
                Return m_Fisier
            End Get
            Set(ByVal value As String)
                m_Fisier = value
            End Set
        End Property

        Public Property IdConventie() As String
            Get
                Return m_IdConventie
            End Get
            Set(ByVal value As String)
                m_IdConventie = value
            End Set
        End Property

        Public Sub New(ByVal _fisier As String, ByVal _idConventie As String)
            m_Fisier = _fisier
            m_IdConventie = _idConventie
        End Sub

    End Class

	Public Class ValidareIbanArgs
		Inherits EventArgs
		Public ReadOnly IbanInvalid As String
		Public ReadOnly ConturiInvalide As List(Of String)

		''' <summary>
		''' Leaves IbanInvalid as Nothing; the second constructor also names the IBAN.
		''' </summary>
		Sub New(ByVal _invalide As List(Of String))
			ConturiInvalide = _invalide
		End Sub

		Sub New(ByVal _iban As String, ByVal _invalide As List(Of String))
			IbanInvalid = _iban
			ConturiInvalide = _invalide
		End Sub
	End Class

	Public Class Verificari

		'Verifica o linie citita daun fisier de import sa fie corepunzatoare formatului F2
		Public Shared Function VerificaLinieFisierImport(ByVal Linie As String, ByVal fisier As Conventie.FisierF2) As Boolean
			Dim arrLine() As String
			arrLine = Split(Linie, fisier.Delimitator)
			If UBound(arrLine) = 3 Then
				Return True
			End If
		End Function


		' Verifica o linie citita daun fisier de import sa aiba formatul <coloana>sep<coloana>. 
		Public Shared Function VerificaLinieFisierImport(ByVal Linie As String, ByVal Delimitator As String) As Boolean
			Dim arrLine() As String
			arrLine = Split(Linie, Delimitator)
			If UBound(arrLine) = 1 Then
				Return True
			End If
		End Function
		''' <summary>
		''' Requires at least five fields. With IntreGhilimele each field must start and end with a
		''' double quote, so an empty field fails, while a field of one quote character passes both
		''' tests.
		''' </summary>
		Public Shared Function VerificaLinieFisierImport(ByVal Linie As String, ByVal Delimitator As String, ByVal IntreGhilimele As Boolean) As Boolean
			Dim arrLine() As String
			arrLine = Split(Linie, Delimitator)
			If UBound(arrLine) >= 4 Then
				If IntreGhilimele Then
					For Each linieImpartita As String In arrLine
						If Not linieImpartita.StartsWith(ControlChars.Quote) Or Not linieImpartita.EndsWith(ControlChars.Quote) Then
							Return False
						End If
					Next
				Else
					Return True
				End If
				Return True
			End If
		End Function

		'Valideaza suma din linia importului
		Public Shared Function ValideazaSuma(ByVal valoareImport As String, ByVal IgnoraSetariRegionale As Boolean) As Double
			If Not IgnoraSetariRegionale Then
				If IsNumeric(valoareImport) Then
					If CDbl(valoareImport) >= 0 Then
						Dim x As Double
						' IsNumeric and Double.TryParse can disagree on a string; where TryParse
						' fails, the result is NaN.
						If Double.TryParse(valoareImport, x) Then Return x
						Return Double.NaN
					Else
						Return Double.NaN
					End If
				Else
					Return Double.NaN
				End If
			Else
				' With regional settings ignored, IntelegeSuma reads the text, and only a negative
				' result is rejected here.
				Dim x As Double = SiruriCaractere.IntelegeSuma(valoareImport)
				If x >= 0 Then
					Return x
				Else
					Return Double.NaN
				End If
			End If
		End Function
	End Class

	Public Class Procesare
		Enum Stare
			''' <summary>
			''' The aliases below share these three values, so comparing with an alias is the same
			''' as comparing with its base name.
			''' </summary>
			Activ = 1
			Inactiv = 2
			Intrerupt = 4
			' The names the program's forms use: running, started, finished and failed.
			Procesare = Activ
			Proces = Activ
			InProcesare = Activ
			EnProcesare = Activ
			Initializat = Activ
			Finalizat = Inactiv
			Esuat = Intrerupt
		End Enum
	End Class

	Public Class Model
		Enum TipImport
			''' <summary>
			''' Aliases share values, so TXT and Salrom both equal FisierText and cannot be told
			''' apart once stored.
			''' </summary>
			FisierText = 1
			Autosalvare = 2
			Edusal = 3
			FoxProDbf = 4
			FisierRft = 5
			FisierDAT = 6
			' The names the program's import options use.
			Plata = Autosalvare
			TXT = FisierText
			Salrom = FisierText
			DBF = FoxProDbf
			Bancar = FoxProDbf
			MULTILINE = FisierDAT
			Mecanizat = FisierDAT
			XML = Edusal
		End Enum
	End Class

	Public Class EroareImportDate
		Enum TipMesajEroare
			ContInvalid = 1
			SumaInvalida = 2
			ContDublat = 3
            FisierInvalid = 4
            FisierInexistent = 5
		End Enum

		Private m_TipEroare As TipMesajEroare
		Private m_MesajEroare As String
		Private m_NumarLinieEroare As Integer
		Private m_TextData As String

		Property MesajEroare() As String
			Set(ByVal Value As String)
				m_MesajEroare = Value
			End Set
			Get
				Return m_MesajEroare
			End Get
		End Property
		Property NumarLinieEroare() As Integer
			Set(ByVal Value As Integer)
				m_NumarLinieEroare = Value
			End Set
			Get
				Return m_NumarLinieEroare
			End Get
		End Property

		Property TextData() As String
			Set(ByVal Value As String)
				m_TextData = Value
			End Set
			Get
				Return m_TextData
			End Get
		End Property

		Property TipEroare() As TipMesajEroare
			Set(ByVal Value As TipMesajEroare)
				m_TipEroare = Value
			End Set
			Get
				Return m_TipEroare
			End Get
		End Property

        ''' <summary>
        ''' Leaves TipEroare at 0, which matches no named TipMesajEroare value, until the property
        ''' is set.
        ''' </summary>
        Public Sub New()

        End Sub

		Public Sub New(ByVal _TipMesajEroare As TipMesajEroare, ByVal Mesaj As String, ByVal Linie As Integer, ByVal LinieText As String)
            m_TipEroare = _TipMesajEroare
            m_MesajEroare = Mesaj
            m_NumarLinieEroare = Linie
			m_TextData = LinieText
		End Sub
	End Class

	Public Class Data
		Private m_Tip As Model.TipImport
		Private m_Continut As List(Of Camp)
		Private m_EroriImport As List(Of EroareImportDate)

		Public ReadOnly Property ModelImport() As Model.TipImport
			Get
				Return m_Tip
			End Get
		End Property

		Property EroriImport() As List(Of EroareImportDate)
			Set(ByVal Value As List(Of EroareImportDate))
				m_EroriImport = Value
			End Set
			Get
				Return m_EroriImport
			End Get
		End Property

		Property Continut() As List(Of Camp)
			Set(ByVal newList As List(Of Camp))
				m_Continut = newList
			End Set
			Get
				Return m_Continut
			End Get
		End Property

		Function NumarErori() As Integer
			Return m_EroriImport.Count
		End Function

		Function NumarErori(ByVal tip As EroareImportDate.TipMesajEroare) As Integer
            ' Filters the whole list on every call, counting only errors of the given type.
            Return m_EroriImport.FindAll(Function(e) e.TipEroare = tip).Count
		End Function

		''' <summary>
		''' Stores account and amount as the text given, with no check here.
		''' </summary>
		Sub Adauga(ByVal cont As String, ByVal suma As String)
			m_Continut.Add(New Camp(cont, suma))
		End Sub

		Public Sub New(ByVal tip As Model.TipImport)
			m_Tip = tip
			m_Continut = New List(Of Camp)
			m_EroriImport = New List(Of EroareImportDate)
		End Sub
	End Class

	Public Class Camp
		Private m_ContIban As String
		Private m_Suma As String

		Public Sub New()

		End Sub
		Public Sub New(ByVal cont As String, ByVal suma As String)
			m_ContIban = cont
			m_Suma = suma
		End Sub

		Property ContIban() As String
			Set(ByVal Value As String)
				m_ContIban = Value
			End Set
			Get
				Return m_ContIban
			End Get
		End Property
		Property Suma() As String
			Set(ByVal Value As String)
				m_Suma = Value
			End Set
			Get
				Return m_Suma
			End Get
		End Property
	End Class
End Namespace
