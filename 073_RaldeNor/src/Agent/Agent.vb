' Turns the records of one FisierF2 into fixed-width text lines of IBAN plus a 13-digit amount in
' hundredths, kept in Final, then joins those lines into a temporary file. Each step runs on its
' own low-priority background thread. GenereazaBody must fill Final before GenereazaFisierInClar
' writes it, because the writer only reads what is already there. Each step has a state field that
' a stop request sets to Intrerupt, and its worker checks that field once per item. Status and
' progress reach listeners through the form given to the constructor, so the handlers run on that
' form's thread.
Imports System.Threading
Imports RaldeNor.Conventie
Imports RaldeNor.Import.Procesare

Namespace Agent
    Public Class Agent
        Inherits Parametrii
        Implements IDisposable

        Public Const SumaMaximAcceptata As Int32 = 500000000
        Private m_Form As Form

#Region "Helper Functions for Marshalling onto Main UI Thread"
        ''' <summary>
        ''' Runs the action on the form's thread. From another thread it is queued with BeginInvoke,
        ''' and the caller goes on without waiting. On the form's thread it runs at once. With the
        ''' flag False and no open forms, nothing runs. With the flag True, the stored form is used
        ''' either way.
        ''' </summary>
        Public Sub InvokeAction(Of T)(ByVal anAction As Action(Of T), ByVal Arg As T, Optional ByVal ThrowMainFormMissingError As Boolean = True)
            If ThrowMainFormMissingError = False AndAlso Application.OpenForms.Count = 0 Then
                Return
            End If

            With m_Form
                If .InvokeRequired Then
                    .BeginInvoke(anAction, New Object() {Arg})
                Else
                    anAction.Invoke(Arg)
                End If
            End With
        End Sub

        ''' <summary>
        ''' Same marshalling as InvokeAction, for a delegate with no argument.
        ''' </summary>
        Public Sub InvokeMethod(ByVal aMethod As MethodInvoker, Optional ByVal ThrowMainFormMissingError As Boolean = True)
            If ThrowMainFormMissingError = False AndAlso Application.OpenForms.Count = 0 Then
                Return
            End If

            With m_Form
                If .InvokeRequired Then
                    .BeginInvoke(aMethod)
                Else
                    aMethod.Invoke()
                End If
            End With
        End Sub
#End Region


        Private m_Header As Header
        Private m_Footer As Footer
        Private m_Body As String

        Private m_Fisier As String
        Private m_FisierFinal As String
        Private m_DirectorIesire As String

        ''' <summary>
        ''' scrieInFisier joins these values in the order the dictionary enumerates them.
        ''' </summary>
        Private m_Final As New Dictionary(Of String, String)

        ''' <summary>
        ''' The worker loop reads this on every pass. It is written by
        ''' onStatusGenerareFisierModificat and OprireGenerareFisier.
        ''' </summary>
        Private m_StatusGenerareFisier As RaldeNor.Import.Procesare.Stare
        Private m_StatusGenerareBody As RaldeNor.Import.Procesare.Stare

        Private m_Eroare As Exception

#Region "Events"
        '--- Generare Fisier ---
        Public Event ProgresGenerareFisierModificat As EventHandler(Of RaldeNor.Import.ProgresArgs)
        Public Event ProgresGenerareBodyModificat As EventHandler(Of RaldeNor.Import.ProgresArgs)

        Public Event StatusGenerareFisierModificat As EventHandler(Of RaldeNor.Import.StareArgs)
        Public Event StatusGenerareBodyModificat As EventHandler(Of RaldeNor.Import.StareArgs)

        Public Overridable Sub onProgresGenerareFisierModificat(ByVal e As RaldeNor.Import.ProgresArgs)
            RaiseEvent ProgresGenerareFisierModificat(Me, e)
        End Sub

        Public Overridable Sub onProgresGenerareBodyModificat(ByVal e As RaldeNor.Import.ProgresArgs)
            RaiseEvent ProgresGenerareBodyModificat(Me, e)
        End Sub

        ''' <summary>
        ''' Stores the state before raising the event, so StatusGenerareFisier already holds the new
        ''' value when handlers run.
        ''' </summary>
        Public Overridable Sub onStatusGenerareFisierModificat(ByVal e As RaldeNor.Import.StareArgs)
            Interlocked.Exchange(m_StatusGenerareFisier, e.Stare)

            RaiseEvent StatusGenerareFisierModificat(Me, e)
        End Sub

        Public Overridable Sub onStatusGenerareBodyModificat(ByVal e As RaldeNor.Import.StareArgs)
            Interlocked.Exchange(m_StatusGenerareBody, e.Stare)

            RaiseEvent StatusGenerareBodyModificat(Me, e)
        End Sub
#End Region

        Public Sub GenereazaFisierInClar()

            ' On the form's thread this runs at once. A state left at Intrerupt by an earlier stop
            ' is therefore replaced with Activ before the worker first reads it.
            InvokeAction(Of RaldeNor.Import.StareArgs)(AddressOf Me.onStatusGenerareFisierModificat, New RaldeNor.Import.StareArgs(RaldeNor.Import.Procesare.Stare.Activ), True)

            Dim t As New Thread(New ParameterizedThreadStart(AddressOf Me.scrieInFisier))
            With t
                .IsBackground = True
                .SetApartmentState(ApartmentState.STA)
                .Priority = ThreadPriority.Lowest
                .Start()
            End With
        End Sub

        Public Sub GenereazaBody(ByVal obiectF2 As FisierF2)

            ' Resets the body state the same way, before the worker thread exists.
            InvokeAction(Of RaldeNor.Import.StareArgs)(AddressOf Me.onStatusGenerareBodyModificat, New RaldeNor.Import.StareArgs(RaldeNor.Import.Procesare.Stare.Activ), True)

            Dim t As New Thread(New ParameterizedThreadStart(AddressOf Me.BuildBody))
            With t
                .IsBackground = True
                .SetApartmentState(ApartmentState.STA)
                .Priority = ThreadPriority.Lowest
                ' The FisierF2 passed here reaches BuildBody as its only argument.
                .Start(obiectF2)
            End With

        End Sub

        Public Sub New(ByVal idConventie As String, ByVal caleDirectorIesire As String, ByVal parentForm As Form)
            MyBase.New()

            m_Form = parentForm
            ' Pads the numeric id to eight digits and appends it to the directory text as given,
            ' so the directory must end in a separator: id "42" gives "...00000042.dat". CInt
            ' throws if the id is not numeric.
            m_FisierFinal = caleDirectorIesire & Format(CInt(idConventie), "0000000#") & ".dat"
            ' GetTempFileName creates an empty file, and Dispose deletes this path later.
            m_Fisier = My.Computer.FileSystem.GetTempFileName

            Me.IdConventie = idConventie
            m_DirectorIesire = caleDirectorIesire

        End Sub

        Public ReadOnly Property Eroare() As Exception
            Get
                Return m_Eroare
            End Get
        End Property

        Public ReadOnly Property StatusGenerareFisier() As RaldeNor.Import.Procesare.Stare
            Get
                Return m_StatusGenerareFisier
            End Get
        End Property

        Public ReadOnly Property StatusGenerareBody() As RaldeNor.Import.Procesare.Stare
            Get
                Return m_StatusGenerareBody
            End Get
        End Property

        Property Body() As String
            Set(ByVal Value As String)
                m_Body = Value
            End Set
            Get
                Return m_Body
            End Get
        End Property
        Property Fisier() As String
            Set(ByVal Value As String)
                ' Dispose deletes whatever path Fisier holds at that time, including one set here.
                m_Fisier = Value
            End Set
            Get
                Return m_Fisier
            End Get
        End Property
        Property FisierFinal() As String
            Set(ByVal Value As String)
                m_FisierFinal = Value
            End Set
            Get
                Return m_FisierFinal
            End Get
        End Property
        Property Final() As Dictionary(Of String, String)
            Set(ByVal Value As Dictionary(Of String, String))
                m_Final = Value
            End Set
            Get
                Return m_Final
            End Get
        End Property


        ''' <summary>
        ''' Only requests the stop. The worker sees it at its next item, raises Intrerupt and
        ''' returns.
        ''' </summary>
        Sub OprireGenerareFisier()
            Interlocked.Exchange(m_StatusGenerareFisier, Stare.Intrerupt)
        End Sub

        Sub OprireGenerareBody()
            Interlocked.Exchange(m_StatusGenerareBody, Stare.Intrerupt)
        End Sub

        ''' <summary>
        ''' Keys are the record's position among all records, so skipped records leave gaps. A second
        ''' run on the same agent, as after a stop, writes its lines over the first run's under the
        ''' same keys.
        ''' </summary>
        Private Sub BuildBody(ByVal obiectF2Utilizat As FisierF2)
            Dim nr As Integer = 0

            For Each inreg As FisierF2.Inregistrare In obiectF2Utilizat.Elemente()
                If (m_StatusGenerareBody = RaldeNor.Import.Procesare.Stare.Intrerupt) Then
                    InvokeAction(Of RaldeNor.Import.StareArgs)(AddressOf Me.onStatusGenerareBodyModificat, New RaldeNor.Import.StareArgs(RaldeNor.Import.Procesare.Stare.Intrerupt), True)
                    Return
                End If

                nr += 1
                ' A record with a zero or negative amount produces no line, but nr has already
                ' advanced, so its key stays unused.
                If inreg.Suma > 0 Then
                    Dim suma As Decimal = inreg.Suma + inreg.ValoareComisionRetragere
                    suma = Math.Round(suma, 2, MidpointRounding.AwayFromZero)

                    ' Example: 12.34 plus commission 0.005 rounds away from zero to 12.35. Then
                    ' 1235 Mod 100 gives "35", Truncate gives "12", and CLng("1235") padded to 13
                    ' digits gives "0000000001235". A whole amount of 7 gives decimals "00" and
                    ' "0000000000700".
                    Dim zecimale As String = Format(suma * 100 Mod 100, "0#")
                    Dim rotunjit As String = Math.Truncate(suma)
                    Dim lSuma As String = Format(CLng(rotunjit & zecimale), "000000000000#")

                    ' The amount follows the IBAN with no separator, and each line ends with a
                    ' bare line feed.
                    Dim iban As String = inreg.IBan & lSuma

                    m_Final(nr) = iban & ControlChars.Lf
                End If
            Next

            ' Inactiv is raised only after every record was seen; a stop returns earlier with
            ' Intrerupt.
            InvokeAction(Of RaldeNor.Import.StareArgs)(AddressOf Me.onStatusGenerareBodyModificat, New RaldeNor.Import.StareArgs(RaldeNor.Import.Procesare.Stare.Inactiv), True)
        End Sub

        ''' <summary>
        ''' Keeps the values in a new Header for getHeader; the line count is passed and stored as
        ''' text.
        ''' </summary>
        Function BuildHeader(ByVal IdConventie As String, ByVal Valuta As String, ByVal Data As String, ByVal NumarLiniiFisier As String) As Boolean
            m_Header = New Header
            With m_Header
                .idConventie = IdConventie
                .Valuta = Valuta
                .Data = Data
                .NumarLinii = NumarLiniiFisier
            End With

        End Function

        Function getHeader() As Object
            Return m_Header
        End Function

        Function BuildFooter(ByVal IdConventie As String, ByVal FisierF2Utilizat As FisierF2) As Boolean
            Dim newFooter As New Footer

            ' Totals the file's amounts and commissions and formats the sum exactly as BuildBody
            ' formats one line, giving 13 digits of hundredths.
            Dim suma As Decimal = FisierF2Utilizat.Total + FisierF2Utilizat.TotalComisionRetragere
            suma = Math.Round(suma, 2, MidpointRounding.AwayFromZero)
            Dim zecimale As String = Format(suma * 100 Mod 100, "0#")
            Dim rotunjit As String = Math.Truncate(suma)
            Dim lSuma As String = Format(CLng(rotunjit & zecimale), "000000000000#")

            With newFooter
                .Data = FisierF2Utilizat.DataAnLunaZi
                .Suma = lSuma
                .idConventie = IdConventie
            End With

            m_Footer = newFooter
        End Function

        Function getFooter() As Footer
            Return m_Footer
        End Function

        Private Sub scrieInFisier()
            Dim sirOutput As String = ""
            Dim count As Integer = 0

            Try
                ' Builds the whole output in memory first, so a stop returns before anything is
                ' written.
                For Each linie As String In m_Final.Values
                    If m_StatusGenerareFisier = RaldeNor.Import.Procesare.Stare.Intrerupt Then
                        InvokeAction(Of RaldeNor.Import.StareArgs)(AddressOf Me.onStatusGenerareFisierModificat, New RaldeNor.Import.StareArgs(RaldeNor.Import.Procesare.Stare.Intrerupt), True)
                        Return
                    End If
                    count += 1

                    sirOutput &= linie

                    If m_Final.Count > 0 Then
                        ' Progress is the share of lines done; 3 of 8 lines gives 37.5, which CInt
                        ' rounds to 38.
                        InvokeAction(Of RaldeNor.Import.ProgresArgs)(AddressOf Me.onProgresGenerareFisierModificat, New RaldeNor.Import.ProgresArgs(CInt((count / m_Final.Count) * 100)), True)
                    End If
                Next

                ' Writes to the temporary path m_Fisier, not FisierFinal. The value ScrieFisier
                ' returns is kept as Eroare, and an exception from the loop or the write is kept
                ' there too.
                m_Eroare = Sistem.Fisiere.ScrieFisier(m_Fisier, sirOutput)
            Catch ex As Exception
                m_Eroare = ex
            End Try

            ' Inactiv follows both success and a caught exception, so listeners must read Eroare
            ' to tell them apart.
            InvokeAction(Of RaldeNor.Import.StareArgs)(AddressOf Me.onStatusGenerareFisierModificat, New RaldeNor.Import.StareArgs(RaldeNor.Import.Procesare.Stare.Inactiv), True)
        End Sub

        Private disposedValue As Boolean = False

        ' This code added by Visual Basic to correctly implement the disposable pattern.
        Protected Overridable Sub Dispose(ByVal disposing As Boolean)
            ' Deletes the temporary file on the first call only; later calls do nothing.
            If (Not Me.disposedValue) Then
                My.Computer.FileSystem.DeleteFile(m_Fisier)
            End If
            Me.disposedValue = True
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            ' Do not change this code.  Put cleanup code in Dispose(ByVal disposing As Boolean) above.
            Dispose(True)
            GC.SuppressFinalize(Me)
        End Sub
    End Class

End Namespace
