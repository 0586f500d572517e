Imports System.Threading
Imports RaldeNor.Import

Namespace Conventie
  ''' <summary>
  ''' Holds the records imported from a decrypted F2 file, keyed by IBAN, plus a separate set of
  ''' ignored records. Import, IBAN validation and DBF or CSV export run on background threads and
  ''' report through events sent to the calling form.
  ''' </summary>
  Public Class FisierF2
    Implements IDisposable
#Region "Declaratii"
    Private disposedValue As Boolean = False
    Private m_SelectedItem As Inregistrare
    ''' <summary>
    ''' Keyed by the IBAN string exactly as passed to Adauga. Because Inregistrare trims its IBan,
    ''' the key and the record's IBan differ when the input has surrounding spaces.
    ''' </summary>
    Private m_Items As New Generic.Dictionary(Of String, Inregistrare)
    ''' <summary>
    ''' Ignored records keyed by IBAN. A repeated IBAN adds to the existing entry's sum instead of
    ''' creating a new entry.
    ''' </summary>
    Private m_Ignorati As New Generic.Dictionary(Of String, Ignorat)
    ''' <summary>
    ''' Filled during import validation with each IBAN that fails the check, in dictionary order. It
    ''' is cleared at the start of each validation pass and by InitializeazaComplet.
    ''' </summary>
    Private m_ConturiIbanInvalide As New Generic.List(Of String)
    Private m_DirectorIntrare As String
    Private m_DirectorIesire As String
    Private m_FisierIntrare As String
    Private m_FisierLucru As String
    Private m_Zi As String
    Private m_Luna As String
    Private m_An As String
    ''' <summary>
    ''' Field separator of the input lines, also used by VerificaLinieFisierF2 to count fields.
    ''' </summary>
    Private m_Delimitator As String = "|"
    Private m_Comision As Decimal = 0
    Private m_Form As Form
    Private m_StareGenerare As Procesare.Stare
    Private m_StareExport As Procesare.Stare
    ''' <summary>
    ''' Compared with the upper bound of Split, so 14 means a valid line has 15 fields, that is 14
    ''' delimiters.
    ''' </summary>
    Private m_NumarCampuriF2 As Integer = 14


#End Region
#Region "Proprietati"
    ''' <summary>
    ''' Plain concatenation with no separators, so the width of the result depends on how the three
    ''' strings were set.
    ''' </summary>
    Public ReadOnly Property DataAnLunaZi() As String
      Get
        Return m_An & m_Luna & m_Zi
      End Get
    End Property

    Public ReadOnly Property DataZiLunaAn() As String
      Get
        Return m_Zi & m_Luna & m_An
      End Get
    End Property

    Public ReadOnly Property StareGenerareFisier() As Procesare.Stare
      Get
        Return m_StareGenerare
      End Get
    End Property

    Public ReadOnly Property StareExport() As Procesare.Stare
      Get
        Return m_StareExport
      End Get
    End Property
    ''' <summary>
    ''' Director continand fisierul F2 (criptat) pentru decriptare
    ''' </summary>
    Public Property DirectorIntrare() As String
      Get
        Return m_DirectorIntrare
      End Get
      Set(ByVal Value As String)
        m_DirectorIntrare = Value
      End Set
    End Property

    ''' <summary>
    ''' Director continand fisierul F2 decriptat
    ''' </summary>
    Public Property DirectorIesire() As String
      Get
        Return m_DirectorIesire
      End Get
      Set(ByVal Value As String)
        m_DirectorIesire = Value
      End Set
    End Property

    ''' <summary>
    ''' Fisier input de decriptat
    ''' </summary>
    Public Property FisierIntrare() As String
      Get
        Return m_FisierIntrare
      End Get
      Set(ByVal Value As String)
        m_FisierIntrare = Value
      End Set
    End Property

    Public Property FisierLucru() As String
      Get
        Return m_FisierLucru
      End Get
      Set(ByVal Value As String)
        m_FisierLucru = Value
      End Set
    End Property

    Public Property Zi() As String
      Get
        Return m_Zi
      End Get
      Set(ByVal Value As String)
        m_Zi = Value
      End Set
    End Property

    Public Property Luna() As String
      Get
        Return m_Luna
      End Get
      Set(ByVal Value As String)
        m_Luna = Value
      End Set
    End Property

    Public Property An() As String
      Get
        Return m_An
      End Get
      Set(ByVal Value As String)
        m_An = Value
      End Set
    End Property

    ''' <summary>
    ''' Backed by a Decimal field, so the value is converted from Double to Decimal on set and back
    ''' to Double on get.
    ''' </summary>
    Public Property ProcentComisionRetragere() As Double
      Get
        Return m_Comision
      End Get
      Set(ByVal Value As Double)
        m_Comision = Value
      End Set
    End Property

    Public Property Delimitator() As String
      Get
        Return m_Delimitator
      End Get
      Set(ByVal Value As String)
        m_Delimitator = Value
      End Set
    End Property

    Public Property NumarCampuriF2() As Integer
      Get
        Return m_NumarCampuriF2
      End Get
      Set(ByVal Value As Integer)
        m_NumarCampuriF2 = Value
      End Set
    End Property

    Public Property SelecteazaElement() As Inregistrare
      Get
        Return m_SelectedItem
      End Get
      Set(ByVal Value As Inregistrare)
        m_SelectedItem = Value
      End Set
    End Property
#End Region

#Region "Funcţii proprietari"
    Public Event IdConventieEronat As EventHandler(Of ImportArgs)
    Public Event ContIbanInvalid As EventHandler(Of ValidareIbanArgs)
    Public Event StartImportDate As EventHandler
    Public Event ImportDateFinalizat As EventHandler(Of ImportArgs)
    Public Event StartValidareConturiIban As EventHandler
    Public Event ValidareConturiIbanTerminata As EventHandler(Of ValidareIbanArgs)
    Public Event EroareFormatFisierF2 As EventHandler
    Public Event InitializareFisierF2 As EventHandler

    Public Event StartExport As EventHandler(Of Export.ExportArgs)
    Public Event FinalExport As EventHandler(Of Export.ExportArgs)
    Public Event ExportProgresModificat As EventHandler(Of Export.ExportProgresArgs)
    Public Event EroareExport As EventHandler(Of Export.EroareExportArgs)
    Public Event ExportIntrerupt As EventHandler

    Public Overridable Sub onIdConventieEronat(ByVal e As ImportArgs)
      RaiseEvent IdConventieEronat(Me, e)
    End Sub
    Public Overridable Sub onContIbanInvalid(ByVal e As ValidareIbanArgs)
      RaiseEvent ContIbanInvalid(Me, e)
    End Sub
    Public Overridable Sub onStartImportDate()
      RaiseEvent StartImportDate(Me, EventArgs.Empty)
    End Sub
    Public Overridable Sub onImportDateFinalizat(ByVal e As ImportArgs)
      RaiseEvent ImportDateFinalizat(Me, e)
    End Sub
    Public Overridable Sub onStartValidareConturiIban()
      RaiseEvent StartValidareConturiIban(Me, EventArgs.Empty)
    End Sub
    Public Overridable Sub onValidareConturiIbanTerminata(ByVal e As ValidareIbanArgs)
      RaiseEvent ValidareConturiIbanTerminata(Me, e)
    End Sub
    Public Overridable Sub onEroareFormatFisierF2()
      RaiseEvent EroareFormatFisierF2(Me, EventArgs.Empty)
    End Sub
    Public Overridable Sub onInitializareFisierF2()
      RaiseEvent InitializareFisierF2(Me, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Sets the state before raising, so handlers already see Activ. onFinalExport and
    ''' onEroareExport raise first and set Inactiv afterwards, so their handlers still see Activ.
    ''' onExportIntrerupt leaves the state at Intrerupt.
    ''' </summary>
    Public Overridable Sub onStartExport(ByVal e As Export.ExportArgs)
      m_StareExport = Procesare.Stare.Activ
      RaiseEvent StartExport(Me, e)
    End Sub
    Public Overridable Sub onFinalExport(ByVal e As Export.ExportArgs)
      RaiseEvent FinalExport(Me, e)
      m_StareExport = Procesare.Stare.Inactiv
    End Sub
    Public Overridable Sub onExportProgresModificat(ByVal e As Export.ExportProgresArgs)
      RaiseEvent ExportProgresModificat(Me, e)
    End Sub
    Public Overridable Sub onEroareExport(ByVal e As Export.EroareExportArgs)
      RaiseEvent EroareExport(Me, e)
      m_StareExport = Procesare.Stare.Inactiv
    End Sub
    Public Overridable Sub onExportIntrerupt()
      RaiseEvent ExportIntrerupt(Me, EventArgs.Empty)
    End Sub


    ''' <summary>
    ''' Same dispatch as in Criptor. The call is dropped when ThrowMainFormMissingError is False and
    ''' no form is open, queued with BeginInvoke from a worker thread, and run directly on the
    ''' form's thread.
    ''' </summary>
    Public Sub InvokeAction(Of T)(ByVal anAction As Action(Of T), ByVal Arg As T, Optional ByVal ThrowMainFormMissingError As Boolean = True)
      If ThrowMainFormMissingError = False AndAlso Application.OpenForms.Count = 0 Then Exit Sub

      With m_Form
        If .InvokeRequired Then
          .BeginInvoke(anAction, Arg)
        Else
          anAction(Arg)
        End If
      End With
    End Sub

    Public Sub InvokeMethod(ByVal aMethod As System.Windows.Forms.MethodInvoker, Optional ByVal ThrowMainFormMissingError As Boolean = True)
      If ThrowMainFormMissingError = False AndAlso Application.OpenForms.Count = 0 Then Exit Sub

      With m_Form
        If .InvokeRequired Then
          .BeginInvoke(aMethod)
        Else
          aMethod()
        End If
      End With
    End Sub
#End Region

#Region "Constructori (& destructori)"
    ''' <summary>
    ''' Each constructor stores the form before raising InitializareFisierF2, because InvokeMethod
    ''' needs m_Form to choose how to dispatch.
    ''' </summary>
    Public Sub New(ByVal CallingForm As System.Windows.Forms.Form)
      m_Form = CallingForm

      InvokeMethod(AddressOf onInitializareFisierF2)
    End Sub

    Public Sub New(ByVal _FisierIntrare As String, ByVal _CallingForm As System.Windows.Forms.Form)
      m_FisierIntrare = _FisierIntrare

      m_Form = _CallingForm

      InvokeMethod(AddressOf onInitializareFisierF2)
    End Sub

    Public Sub New(ByVal _FisierIntrare As String, ByVal _CallingForm As System.Windows.Forms.Form, ByVal _NumarCampuriF2 As Integer)
      m_FisierIntrare = _FisierIntrare

      m_Form = _CallingForm
      m_NumarCampuriF2 = _NumarCampuriF2

      InvokeMethod(AddressOf onInitializareFisierF2)
    End Sub

    ''' <summary>
    ''' Clears the records only on the first call; later calls just set the flag again. Ignored
    ''' records and the invalid IBAN list are not cleared here.
    ''' </summary>
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
      If Not Me.disposedValue Then
        m_Items.Clear()
      End If
      Me.disposedValue = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
      Dispose(True)
      GC.SuppressFinalize(Me)
    End Sub

#End Region ' Constructori (& destructori)

#Region "Funcţii private"
    ''' <summary>
    ''' The state becomes Activ on the caller's thread before the worker starts, so
    ''' StareGenerareFisier reads Activ at once. The worker receives a new ImportParam built from
    ''' the file name and the convention id.
    ''' </summary>
    Public Sub Genereaza(ByVal Parametrii As ImportParam)
      Interlocked.Exchange(m_StareGenerare, Procesare.Stare.Activ)

      With New Thread(AddressOf ImportFisierDecriptat)
        .IsBackground = True
        .SetApartmentState(ApartmentState.STA)
        .Priority = ThreadPriority.Lowest
        .Start(New ImportParam(Parametrii.Fisier, Parametrii.IdConventie))
      End With
    End Sub

    ''' <summary>
    ''' Reads the file line by line and stops at the first line with the wrong field count or with a
    ''' convention id different from Parametrii.IdConventie. Records are added to the existing
    ''' dictionary, so a second import without Initializeaza accumulates records. IBAN validation
    ''' runs only when every line passed. The final event reports success only if both reading and
    ''' validation succeeded, and the state returns to Inactiv possibly before the queued final
    ''' event runs.
    ''' </summary>
    Private Sub ImportFisierDecriptat(ByVal Parametrii As ImportParam)
      Dim rdr As New System.IO.StreamReader(Parametrii.Fisier)
      Dim linie As String = ""
      Dim tnCitite As Integer = 0
      Dim canContinua As Boolean = True

      InvokeMethod(AddressOf onStartImportDate)

      While rdr.EndOfStream = False
        linie = rdr.ReadLine
        ' The 1-based number of the line just read, reported when the convention id does not
        ' match.
        Interlocked.Increment(tnCitite)

        If VerificaLinieFisierF2(linie) Then
          ' Field 0 holds the convention id. An empty file reads no lines and goes straight to
          ' validation.
          If Microsoft.VisualBasic.Split(linie, Delimitator)(0) <> Parametrii.IdConventie Then
            InvokeAction(AddressOf onIdConventieEronat, New ImportArgs(tnCitite, Microsoft.VisualBasic.Split(linie, Delimitator)(0)))

            canContinua = False

            Exit While
          Else
            ' Field 1 becomes the key, field 3 goes to Nume and field 4 to Cnp, with sum and
            ' commission starting at 0. A repeated key keeps the first line and skips later ones,
            ' which also keeps Dictionary.Add from throwing on a duplicate.
            If ExistaElement(Microsoft.VisualBasic.Split(linie, Delimitator)(1)) = False Then Adauga(Microsoft.VisualBasic.Split(linie, Delimitator)(1), Microsoft.VisualBasic.Split(linie, Delimitator)(3), Microsoft.VisualBasic.Split(linie, Delimitator)(4), 0, 0)
          End If
        Else
          InvokeMethod(AddressOf onEroareFormatFisierF2)

          canContinua = False

          Exit While
        End If
      End While
      rdr.Close()

      If canContinua Then
        m_ConturiIbanInvalide.Clear()

        InvokeMethod(AddressOf onStartValidareConturiIban)

        ' Each failing IBAN is added to the list before its event is raised, so the event carries
        ' a list that already includes it. Validation covers every record in the dictionary,
        ' including records from earlier imports.
        For Each inr As Inregistrare In m_Items.Values
          If Validari.validareContIBan(inr.IBan, Validari.Iban.LungimiIban.Andora, True) = False Then
            m_ConturiIbanInvalide.Add(inr.IBan)

            InvokeAction(AddressOf onContIbanInvalid, New ValidareIbanArgs(inr.IBan, m_ConturiIbanInvalide))
          End If
        Next

        InvokeAction(AddressOf onValidareConturiIbanTerminata, New ValidareIbanArgs(m_ConturiIbanInvalide))
      End If
      InvokeAction(AddressOf onImportDateFinalizat, New ImportArgs(canContinua And m_ConturiIbanInvalide.Count = 0))

      Interlocked.Exchange(m_StareGenerare, Procesare.Stare.Inactiv)
    End Sub

    ''' <summary>
    ''' Returns at once; the outcome arrives through StartExport, ExportProgresModificat, then
    ''' FinalExport, EroareExport or ExportIntrerupt.
    ''' </summary>
    Public Sub ExportaDbf(ByVal param As Export.ExportParam)
      With New Thread(AddressOf dbfExport)
        .IsBackground = True
        .SetApartmentState(ApartmentState.STA)
        .Priority = ThreadPriority.Lowest
        .Start(param)
      End With
    End Sub

    ''' <summary>
    ''' Creates a table named after the file name without extension, in the file's directory, then
    ''' appends the records. deschis tracks whether Inchide still needs calling. It is cleared just
    ''' before the normal Inchide, so Finally closes the table only after an exception or an
    ''' interruption.
    ''' </summary>
    Private Sub dbfExport(ByVal param As Export.ExportParam)
      Dim includeInregistrare As Boolean
      Dim dbf As New RaldeNor.Data.Dbf
      Dim contor As Integer = 0
      Dim deschis As Boolean = False

      Try
        With dbf
          ' Setting the state here on the worker thread makes it Activ before the loop, regardless
          ' of when the queued onStartExport runs.
          m_StareExport = Procesare.Stare.Activ
          InvokeAction(AddressOf onStartExport, New Export.ExportArgs(param.Fisier))

          .Creaza(System.IO.Path.GetDirectoryName(param.Fisier), System.IO.Path.GetFileNameWithoutExtension(param.Fisier))
          .Deschide(System.IO.Path.GetDirectoryName(param.Fisier))
          deschis = True

          For Each inr As Inregistrare In m_Items.Values
            ' OpresteExport sets Intrerupt from another thread, and this check runs before each
            ' record. Exit Sub still passes through Finally, which closes the open table.
            If m_StareExport = Procesare.Stare.Intrerupt Then
              InvokeMethod(AddressOf onExportIntrerupt)

              Exit Sub
            End If

            contor += 1

            ' CInt rounds halves to even, so record 1 of 8 gives 12.5 and reports 12, while record
            ' 3 of 8 gives 37.5 and reports 38.
            InvokeAction(AddressOf onExportProgresModificat, New Export.ExportProgresArgs(CInt(contor / m_Items.Count * 100)))

            ' And binds tighter than Or, so this reads (Not flag) Or (flag And Suma > 0). Every
            ' record is included when the flag is off, and only positive sums when it is on.
            includeInregistrare = Not param.NumaiSumeMaiMariCaZero Or param.NumaiSumeMaiMariCaZero And inr.Suma > 0

            If includeInregistrare Then
              .AdaugaInregistrare(System.IO.Path.GetFileNameWithoutExtension(param.Fisier), inr.IBan, inr.CNP, inr.Nume, CStr(inr.Suma))
            End If
          Next

          deschis = False
          .Inchide()

          InvokeAction(AddressOf onFinalExport, New Export.ExportArgs(param.Fisier))
        End With
      Catch ex As Exception
        InvokeAction(AddressOf onEroareExport, New Export.EroareExportArgs(ex))
      Finally
        If deschis Then dbf.Inchide()
      End Try
    End Sub

    Public Sub ExportCsv(ByVal param As Export.ExportParam)
      With New Thread(AddressOf csvExport)
        .IsBackground = True
        .SetApartmentState(ApartmentState.STA)
        .Priority = ThreadPriority.Lowest
        .Start(param)
      End With
    End Sub

    ''' <summary>
    ''' Builds the whole file in memory and writes it in one call, overwriting any existing file. An
    ''' interruption or an exception therefore leaves no partial output.
    ''' </summary>
    Private Sub csvExport(ByVal param As Export.ExportParam)
      Dim includeInregistrare As Boolean
      Dim continut As String
      Dim separator As String
      Dim contor As Integer
      Dim ghilimele As String

      Try
        m_StareExport = Procesare.Stare.Activ
        InvokeAction(AddressOf onStartExport, New Export.ExportArgs(param.Fisier))

        continut = ""
        ' An empty delimiter falls back to a comma. With ";" and quoting on, a row is
        ' "iban";"cnp";"nume";"suma" followed by CR LF. Values are written unchanged, and CStr
        ' formats the sum using the current culture.
        separator = CStr(IIf(param.Delimitator.Length = 0, ",", param.Delimitator))
        ghilimele = CStr(IIf(param.GhilimeleCampuri, """", ""))

        For Each inr As Inregistrare In m_Items.Values
          If m_StareExport = Procesare.Stare.Intrerupt Then
            InvokeMethod(AddressOf onExportIntrerupt)

            Exit Sub
          End If

          contor += 1

          InvokeAction(AddressOf onExportProgresModificat, New Export.ExportProgresArgs(CInt(contor / m_Items.Count * 100)))

          includeInregistrare = Not param.NumaiSumeMaiMariCaZero Or param.NumaiSumeMaiMariCaZero And inr.Suma > 0

          If includeInregistrare Then
            continut = continut & ghilimele & inr.IBan & ghilimele & separator & ghilimele & inr.CNP & ghilimele & separator & ghilimele & inr.Nume & ghilimele & separator & ghilimele & CStr(inr.Suma) & ghilimele & vbCrLf
          End If
        Next

        My.Computer.FileSystem.WriteAllText(param.Fisier, continut, False)

        InvokeAction(AddressOf onFinalExport, New Export.ExportArgs(param.Fisier))
      Catch ex As Exception
        InvokeAction(AddressOf onEroareExport, New Export.EroareExportArgs(ex))
      End Try
    End Sub
#End Region ' Funcţii private

#Region "Functii publice"
    ''' <summary>
    ''' Only requests the stop. The export thread sees it before its next record and raises
    ''' ExportIntrerupt, and the state stays Intrerupt until the next export sets Activ.
    ''' </summary>
    Public Sub OpresteExport()
      m_StareExport = Procesare.Stare.Intrerupt
    End Sub

    Public Sub Initializeaza()
      m_Items.Clear()
    End Sub

    Public Sub InitializeazaIgnorati()
      m_Ignorati.Clear()
    End Sub

    ''' <summary>
    ''' Resets the selection, the records, the ignored records and the invalid IBAN list.
    ''' Initializeaza and InitializeazaIgnorati each clear only one dictionary.
    ''' </summary>
    Public Sub InitializeazaComplet()
      m_SelectedItem = Nothing
      m_Items.Clear()
      m_Ignorati.Clear()
      m_ConturiIbanInvalide.Clear()
    End Sub

    ''' <summary>
    ''' Dictionary.Add throws if the IBAN is already a key, which is why the import checks
    ''' ExistaElement first.
    ''' </summary>
    Public Sub Adauga(ByVal IBan As String, ByVal Nume As String, ByVal Cnp As String, ByVal Suma As Double, ByVal ValoareComisionRetragere As Double)
      m_Items.Add(IBan, New Inregistrare(IBan, Nume, Cnp, Suma, ValoareComisionRetragere))
    End Sub

    Public Sub Sterge(ByVal IBan As String)
      m_Items.Remove(IBan)
    End Sub

    ''' <summary>
    ''' Throws KeyNotFoundException when the IBAN is absent; use ExistaElement to test first.
    ''' </summary>
    Public Function Element(ByVal IBan As String) As Inregistrare
      Return m_Items(IBan)
    End Function

    Public Function ExistaElement(ByVal IBan As String) As Boolean
      Return m_Items.ContainsKey(IBan)
    End Function

    ''' <summary>
    ''' For an IBAN already present, only the sum changes through ActualizeazaSuma. The name, CNP
    ''' and reason from the first entry are kept.
    ''' </summary>
    Public Sub AdaugaIgnorat(ByVal Iban As String, ByVal Cnp As String, ByVal Nume As String, ByVal Suma As String, ByVal Motiv As MotivIgnorare)
      If ExistaElementIgnorat(Iban) Then
        m_Ignorati(Iban).ActualizeazaSuma(Suma)
      Else
        m_Ignorati.Add(Iban, New Ignorat(Iban, Nume, Cnp, Suma, Motiv))
      End If
    End Sub

    Public Sub StergeIgnorat(ByVal Iban As String)
      m_Ignorati.Remove(Iban)
    End Sub

    Public Function ElementIgnorat(ByVal Iban As String) As Ignorat
      Return m_Ignorati(Iban)
    End Function

    Public Function ExistaElementIgnorat(ByVal IBan As String) As Boolean
      Return m_Ignorati.ContainsKey(IBan)
    End Function

    ''' <summary>
    ''' Returns the dictionary's live value view, so it reflects later additions and removals.
    ''' Changing the dictionary while enumerating this view throws.
    ''' </summary>
    Public Function Elemente() As Generic.Dictionary(Of String, Inregistrare).ValueCollection
      Return m_Items.Values
    End Function

    Public Function ElementeIgnorate() As Generic.Dictionary(Of String, Ignorat).ValueCollection
      Return m_Ignorati.Values
    End Function

    ''' <summary>
    ''' Takes the first record's sum as the starting minimum, using contor. Returns 0 for an empty
    ''' collection; for sums 5, 3 and 7 it returns 3.
    ''' </summary>
    Public Function SumaMinima() As Double
      Dim minim As Double
      Dim contor As Integer

      For Each inr As Inregistrare In m_Items.Values
        If contor = 0 Then minim = inr.Suma
        If inr.Suma < minim Then minim = inr.Suma

        contor += 1
      Next

      Return minim
    End Function

    ''' <summary>
    ''' Works like SumaMinima: returns 0 when empty and 7 for sums 5, 3 and 7.
    ''' </summary>
    Public Function SumaMaxima() As Double
      Dim maxim As Double
      Dim contor As Integer

      For Each inr As Inregistrare In m_Items.Values
        If contor = 0 Then maxim = inr.Suma
        If inr.Suma > maxim Then maxim = inr.Suma

        contor += 1
      Next

      Return maxim
    End Function

    ''' <summary>
    ''' Split returns one element more than the number of delimiters, so UBound equals the delimiter
    ''' count. With the default of 14, a line needs exactly 14 separators; an empty line gives
    ''' UBound 0 and fails.
    ''' </summary>
    Public Function VerificaLinieFisierF2(ByVal Linie As String) As Boolean
      Return UBound(Microsoft.VisualBasic.Split(Linie, m_Delimitator)) = m_NumarCampuriF2
    End Function

    ''' <summary>
    ''' The Double sums are added as Decimal and rounded to two places away from zero, so a total of
    ''' 2.345 becomes 2.35.
    ''' </summary>
    Public Function Total() As Decimal
      Dim suma As Decimal = 0

      For Each inr As Inregistrare In m_Items.Values
        suma += inr.Suma
      Next

      Return Math.Round(suma, 2, MidpointRounding.AwayFromZero)
    End Function

    ''' <summary>
    ''' IbanInvalid Or IbanInexistentConventie is 3, so reasons 0 to 3 are counted and any reason
    ''' with the SumaInvalida bit (4 or more) is left out. Each sum is converted to text and parsed
    ''' back, and a failed parse adds 0.
    ''' </summary>
    Public Function TotalIgnorati() As Double
      Dim suma As Double = 0
      Dim valoare As Double

      For Each ign As Ignorat In m_Ignorati.Values
        If ign.Motiv <= (MotivIgnorare.IbanInvalid Or MotivIgnorare.IbanInexistentConventie) Then
          Double.TryParse(CStr(ign.Suma), valoare)
          suma += valoare
        End If
      Next

      Return Math.Round(suma, 2, MidpointRounding.AwayFromZero)
    End Function

    ''' <summary>
    ''' Rounded the same way as Total, but using Double arithmetic.
    ''' </summary>
    Public Function TotalComisionRetragere() As Double
      Dim suma As Double = 0

      For Each inr As Inregistrare In m_Items.Values
        suma += inr.ValoareComisionRetragere
      Next

      Return Math.Round(suma, 2, MidpointRounding.AwayFromZero)
    End Function

    ''' <summary>
    ''' Counts only strictly positive sums; zero and negative sums are not counted.
    ''' </summary>
    Public Function NumarViramente() As Integer
      Dim numar As Integer = 0

      For Each inr As Inregistrare In m_Items.Values
        If inr.Suma > 0 Then numar += 1
      Next

      Return numar
    End Function

    ''' <summary>
    ''' Camp 0 matches the IBAN and Camp 2 the name, both ignoring case; Camp 1 matches the CNP
    ''' exactly. Any other Camp, or no match, returns Nothing. With several matches, the first in
    ''' dictionary order is returned.
    ''' </summary>
    Public Function Cauta(ByVal Valoare As String, ByVal Camp As Integer) As Inregistrare
      For Each inr As Inregistrare In m_Items.Values
        Select Case Camp
          Case 0
            If inr.IBan.ToLower = Valoare.ToLower Then Return inr
          Case 1
            If inr.CNP = Valoare Then Return inr
          Case 2
            If inr.Nume.ToLower = Valoare.ToLower Then Return inr
        End Select
      Next

      Return Nothing
    End Function
#End Region

#Region "Clase"
    ''' <summary>
    ''' Only the parameterised constructor trims the IBAN, name and CNP; the property setters store
    ''' values as given. Ignorat's constructor builds on the empty constructor.
    ''' </summary>
    Public Class Inregistrare
      Private m_Iban As String
      Private m_Nume As String
      Private m_CNP As String
      Private m_Suma As Double
      Private m_ValoareComisionRetragere As Double

      Public Sub New()
      End Sub

      Public Sub New(ByVal IBan As String, ByVal Nume As String, ByVal Cnp As String, ByVal Suma As Double, ByVal ValoareComisionRetragere As Double)
        m_Iban = Trim(IBan)
        m_Nume = Trim(Nume)
        m_CNP = Trim(Cnp)
        m_Suma = Suma
        m_ValoareComisionRetragere = ValoareComisionRetragere
      End Sub

      Public Property IBan() As String
        Get
          Return m_Iban
        End Get
        Set(ByVal Value As String)
          m_Iban = Value
        End Set
      End Property

      Public Property Nume() As String
        Get
          Return m_Nume
        End Get
        Set(ByVal Value As String)
          m_Nume = Value
        End Set
      End Property

      Public Property CNP() As String
        Get
          Return m_CNP
        End Get
        Set(ByVal Value As String)
          m_CNP = Value
        End Set
      End Property

      Public Property Suma() As Double
        Get
          Return m_Suma
        End Get
        Set(ByVal Value As Double)
          m_Suma = Value
        End Set
      End Property

      Public Property ValoareComisionRetragere() As Double
        Get
          Return m_ValoareComisionRetragere
        End Get
        Set(ByVal Value As Double)
          m_ValoareComisionRetragere = Value
        End Set
      End Property
    End Class

    Public Class Ignorat
      Inherits Inregistrare

      Private m_Motiv As MotivIgnorare
      Private m_SumeInvalide As String

      ''' <summary>
      ''' Only the IBAN is trimmed here. A sum that does not parse leaves Suma at 0 and is appended
      ''' to m_SumeInvalide with a trailing comma, so "abc" gives "abc,". Passing Me.Suma ByRef
      ''' copies the parsed value back into the property.
      ''' </summary>
      Public Sub New(ByVal IBan As String, ByVal Nume As String, ByVal Cnp As String, ByVal Suma As String, ByVal Motiv As MotivIgnorare)
        Me.IBan = Trim(IBan)
        Me.CNP = Cnp
        Me.Nume = Nume
        m_SumeInvalide = ""

        If Not Double.TryParse(Suma, Me.Suma) Then
          m_SumeInvalide = m_SumeInvalide & Suma & ","
        End If

        m_Motiv = Motiv
      End Sub

      ''' <summary>
      ''' Valid amounts are added to Suma, and invalid ones are appended to the list. For example,
      ''' "abc" followed by "x1" gives "abc,x1,".
      ''' </summary>
      Public Sub ActualizeazaSuma(ByVal Suma As String)
        Dim valoare As Double

        If Double.TryParse(Suma, valoare) Then
          Me.Suma += valoare
        Else
          m_SumeInvalide = m_SumeInvalide & Suma & ","
        End If
      End Sub

      Public Property Motiv() As MotivIgnorare
        Get
          Return m_Motiv
        End Get
        Set(ByVal Value As MotivIgnorare)
          m_Motiv = Value
        End Set
      End Property

      ''' <summary>
      ''' Matches exact flag combinations. For example, IbanInvalid Or SumaInvalida (5) with the
      ''' invalid text "abc," yields "Cont iban invalid, suma abc, invalida". Reason 0, or any value
      ''' outside 1 to 7, gives the unknown-reason text.
      ''' </summary>
      Public Function MotivToString() As String
        Select Case m_Motiv
          Case MotivIgnorare.IbanInexistentConventie
            Return "Iban inexistent in conventie"
          Case MotivIgnorare.IbanInvalid
            Return "Cont iban invalid"
          Case MotivIgnorare.SumaInvalida
            Return "Suma " & m_SumeInvalide & " invalida"
          Case MotivIgnorare.IbanInvalid Or MotivIgnorare.IbanInexistentConventie
            Return "Cont iban invalid, inexistent in conventie"
          Case MotivIgnorare.SumaInvalida Or MotivIgnorare.IbanInexistentConventie
            Return "Suma " & m_SumeInvalide & " invalida, cont iban inexistent in conventie"
          Case MotivIgnorare.IbanInvalid Or MotivIgnorare.SumaInvalida
            Return "Cont iban invalid, suma " & m_SumeInvalide & " invalida"
          Case MotivIgnorare.IbanInvalid Or MotivIgnorare.SumaInvalida Or MotivIgnorare.IbanInexistentConventie
            Return "Cont iban invalid, suma " & m_SumeInvalide & " invalida, cont iban inexistent in conventie"
          Case Else
            Return "Motiv necunoscut"
        End Select
      End Function

      Public Property SumeInvalide() As String
        Get
          Return m_SumeInvalide
        End Get
        Set(ByVal Value As String)
          m_SumeInvalide = Value
        End Set
      End Property
    End Class

    ''' <summary>
    ''' The values are distinct bits, so reasons combine with Or into values from 1 to 7.
    ''' ContInexistent is another name for IbanInexistentConventie.
    ''' </summary>
    Public Enum MotivIgnorare
      IbanInvalid = 1
      IbanInexistentConventie = 2
      SumaInvalida = 4
      ContInexistent = IbanInexistentConventie
    End Enum
#End Region

  End Class
End Namespace
