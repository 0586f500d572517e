Imports System.Threading

Namespace Conventie
  Partial Public Class FisierF2
    ''' <summary>
    ''' Reads the source file in fixed-size chunks on a background thread, rewrites each character
    ''' and writes the result to the destination. It reports start, progress and completion through
    ''' events that are sent to the owning form's thread.
    ''' </summary>
    Public Class Criptor
#Region "Declaratii"
      ''' <summary>
      ''' Selects the operation reported in the events. Encode, Decode and Decodor are other names
      ''' for the two values, so Decode and Decodor compare equal to Decriptare.
      ''' </summary>
      Public Enum Tip
        Criptare = 1
        Decriptare = 2
        Encode = Criptare
        Decode = Decriptare
        Decodor = Decriptare
      End Enum

      ''' <summary>
      ''' Set to Activ by onDecodarePornita and back to Inactiv by onDecodareFinalizata, so it shows
      ''' whether a run is between its start and final events as seen on the form's thread.
      ''' </summary>
      Private m_Stare As Import.Procesare.Stare
      Private m_Tip As Tip
      Private m_FisierSursa As String
      Private m_FisierDestinatie As String
      ''' <summary>
      ''' Stop request set by Oprire from any thread. Decodare checks it once per chunk, and
      ''' onDecodareFinalizata clears it so the next Start is not stopped at once.
      ''' </summary>
      Private m_Oprire As Boolean
      ''' <summary>
      ''' Cleared by Start and set after a stopped run has queued its final event, so it stays True
      ''' until the next Start.
      ''' </summary>
      Private m_Intrerupt As Boolean = False
      Private m_Form As System.Windows.Forms.Form

      ''' <summary>
      ''' Number of characters read per pass. Decodare treats zero or a negative value as an error
      ''' and returns -1 before opening any file.
      ''' </summary>
      Private m_Chunk As Integer = 10000
#End Region

#Region "Proprietati"
      Public ReadOnly Property StareDecodor() As Import.Procesare.Stare
        Get
          Return m_Stare
        End Get
      End Property

      Public ReadOnly Property TipOperatie() As Tip
        Get
          Return m_Tip
        End Get
      End Property

      Public Property Intrerupt() As Boolean
        Get
          Return m_Intrerupt
        End Get
        Set(ByVal Value As Boolean)
          m_Intrerupt = Value
        End Set
      End Property
#End Region

#Region "Functii proprietati"
      ''' <summary>
      ''' When ThrowMainFormMissingError is False and no form is open, the call is dropped silently.
      ''' Called from a worker thread, the action is queued with BeginInvoke and runs later on the
      ''' form's thread; called on the form's thread, it runs at once.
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

      ''' <summary>
      ''' Carries either a progress percentage (first constructor) or the file pair and the
      ''' operation (second constructor). Fields not set by the chosen constructor keep their
      ''' default values.
      ''' </summary>
      Public Class CriptareArgs
        Inherits EventArgs
        Public ReadOnly Progres As Integer
        Public ReadOnly FisierSursa As String
        Public ReadOnly FisierDestinatie As String
        Public ReadOnly TipOperatie As Tip

        Public Sub New(ByVal _progres As Integer)
          Progres = _progres
        End Sub

        Public Sub New(ByVal _fisierSursa As String, ByVal _fisierDestinatie As String, ByVal _tip As Tip)
          FisierSursa = _fisierSursa
          FisierDestinatie = _fisierDestinatie
          TipOperatie = _tip
        End Sub
      End Class

      Public Event ProgresModificat As EventHandler(Of CriptareArgs)
      Public Event DecodarePornita As EventHandler(Of CriptareArgs)

      Public Class RezultateCriptareArgs
        Inherits EventArgs
        ''' <summary>
        ''' Holds the source length on success, or -1 (bad chunk size), -100 (missing source) or -16
        ''' (stopped), exactly as Decodare returns them.
        ''' </summary>
        Public ReadOnly Rezultat As Long
        Public ReadOnly FisierIntrare As String
        Public ReadOnly FisierFinal As String
        Public ReadOnly TipOperatie As Tip

        Public Sub New(ByVal _rezultat As Long, ByVal _fisierfinal As String, ByVal _tipOperatie As Tip)
          Rezultat = _rezultat
          FisierFinal = _fisierfinal
          TipOperatie = _tipOperatie
        End Sub

        Public Sub New(ByVal _rezultat As Long, ByVal _fisierfinal As String, ByVal _fisierintrare As String, ByVal _tipOperatie As Tip)
          Rezultat = _rezultat
          FisierIntrare = _fisierintrare
          FisierFinal = _fisierfinal
          TipOperatie = _tipOperatie
        End Sub
      End Class

      Public Event DecodareFinalizata As EventHandler(Of RezultateCriptareArgs)

      Public Overridable Sub onProcesModificat(ByVal e As CriptareArgs)
        RaiseEvent ProgresModificat(Me, e)
      End Sub

      Public Overridable Sub onDecodarePornita(ByVal e As CriptareArgs)
        Interlocked.Exchange(m_Stare, Import.Procesare.Stare.Activ)
        RaiseEvent DecodarePornita(Me, e)
      End Sub

      Public Overridable Sub onDecodareFinalizata(ByVal e As RezultateCriptareArgs)
        Interlocked.Exchange(m_Oprire, False)
        Interlocked.Exchange(m_Stare, Import.Procesare.Stare.Inactiv)
        RaiseEvent DecodareFinalizata(Me, e)
      End Sub
#End Region

      Public Sub New(ByVal _fisierSursa As String, ByVal _fisierDestinatie As String, ByVal _form As System.Windows.Forms.Form)
        m_FisierSursa = _fisierSursa
        m_FisierDestinatie = _fisierDestinatie
        m_Form = _form
      End Sub

      Public Sub New(ByVal _fisierSursa As String, ByVal _fisierDestinatie As String, ByVal _chunk As Integer, ByVal _form As System.Windows.Forms.Form)
        m_FisierSursa = _fisierSursa
        m_FisierDestinatie = _fisierDestinatie
        m_Chunk = _chunk
        m_Form = _form
      End Sub

      ''' <summary>
      ''' onDecodarePornita is dispatched before the thread starts, so when Start is called on the
      ''' form's thread m_Stare is already Activ when Decodare begins.
      ''' </summary>
      Public Sub Start(ByVal _tip As Tip)
        With New Threading.Thread(AddressOf Decodare)
          .IsBackground = True
          .SetApartmentState(Threading.ApartmentState.STA)

          Interlocked.Exchange(m_Tip, _tip)
          Interlocked.Exchange(m_Intrerupt, False)

          InvokeAction(AddressOf onDecodarePornita, New CriptareArgs(m_FisierSursa, m_FisierDestinatie, _tip))

          .Priority = Threading.ThreadPriority.Lowest
          .Start()
        End With
      End Sub
      ''' <summary>
      ''' Takes effect only at the next chunk boundary; the chunk being processed is finished first.
      ''' </summary>
      Public Sub Oprire()
        Interlocked.Exchange(m_Oprire, True)
      End Sub
      Private Function Decodare() As Long
        If m_Chunk <= 0 Then
          InvokeAction(AddressOf onDecodareFinalizata, New RezultateCriptareArgs(-1, m_FisierDestinatie, m_Tip))

          Return -1
        End If

        Dim sChr As String

        Dim iLen As Long = m_Chunk
        Dim iLOF As Long
        Dim iLoc As Long
        Dim sVar As String
        Dim sStr As String

        ' Numbers 1 and 2 are the Visual Basic FileSystem handles for the destination and the
        ' source. Reset closes every file opened with FileOpen, which is how each exit path below
        ' releases both handles.
        FileOpen(2, m_FisierDestinatie, OpenMode.Binary, OpenAccess.Write)
        If System.IO.File.Exists(m_FisierSursa) = False Then
          Reset()

          InvokeAction(AddressOf onDecodareFinalizata, New RezultateCriptareArgs(-100, m_FisierDestinatie, m_FisierSursa, m_Tip))

          Return -100
        End If

        FileOpen(1, m_FisierSursa, OpenMode.Binary, OpenAccess.Read)
        ' i is the 1-based read position in the source, and Seek keeps the file pointer on it
        ' after each full chunk.
        Dim i As Double = 1
        Seek(1, i)

        Do
          If m_Oprire Then
            Reset()

            InvokeAction(AddressOf onDecodareFinalizata, New RezultateCriptareArgs(-16, m_FisierDestinatie, m_Tip))
            Interlocked.Exchange(m_Intrerupt, True)

            Return -16
          End If

          ' A full chunk is read when at least m_Chunk characters remain; otherwise the remainder
          ' is read and iLen drops below m_Chunk, which ends the loop. With 25000 characters and a
          ' chunk of 10000, the reads cover 1-10000, 10001-20000 and 20001-25000. When the length
          ' is an exact multiple of the chunk, the last pass reads an empty string.
          If LOF(1) - i + 1 >= m_Chunk Then
            sStr = InputString(1, iLen)
            i = i + iLen
            Seek(1, i)
          Else
            iLen = LOF(1) - i + 1
            i = i + iLen - 1
            sStr = InputString(1, iLen)
          End If

          ' Uses the position after the read: after the first chunk above, 10001 / 25000 * 100
          ' rounds to 40, and the last pass reaches 100. The LOF check avoids dividing by zero on
          ' an empty source.
          If LOF(1) > 0 Then InvokeAction(AddressOf onProcesModificat, New CriptareArgs(CType(i / LOF(1) * 100, Integer)))

          For iLoc = 1 To Len(sStr)
            sChr = Mid(sStr, iLoc, 1)

            ' Characters equal to Sistem.SiruriCaractere.Chr(16) are skipped and never written.
            ' For the rest, (c Mod 16) * 16 + Int(c / 16) swaps the two four-bit halves of codes 0
            ' to 255; for example, 65 gives 1 * 16 + 4 = 20. Applying the formula twice restores
            ' the code, and it does not depend on m_Tip.
            If sChr <> Sistem.SiruriCaractere.Chr(16) Then
              sVar = Sistem.SiruriCaractere.Chr(Trim(Str(((Sistem.SiruriCaractere.Asc(sChr) Mod 16) * 16 + Int(Sistem.SiruriCaractere.Asc(sChr) / 16)))))
              FilePut(2, sVar)
            End If
          Next iLoc
        Loop While iLen >= m_Chunk

        ' On success the result is the source length from LOF, read before Reset closes the file.
        iLOF = LOF(1)

        Reset()

        InvokeAction(AddressOf onDecodareFinalizata, New RezultateCriptareArgs(iLOF, m_FisierDestinatie, m_Tip))

        Return iLOF
      End Function
    End Class


  End Class
End Namespace
