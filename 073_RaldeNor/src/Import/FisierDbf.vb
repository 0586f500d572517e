' Reads a FoxPro DBF file through ODBC on a background thread that the constructor starts. Rows
' missing "cibank" or "suma" are dropped. Each remaining row is then checked: the IBAN must be 24
' characters long and contain "BRDE", and the amount goes through Verificari.ValideazaSuma. Valid
' pairs go into the Data held by StructuraDate, and errors and duplicate accounts are recorded.
' The start and end state are raised on m_Form's thread through InvokeAction, while per-row
' progress and interruption are raised directly on the worker thread. Oprire sets the shared state
' to Intrerupt, and the row loop checks it before each row.
Imports System.Data.Odbc

Namespace Import

    Public Class FisierDbf
        Implements iData

#Region "properties"

        ''' <summary>
        ''' The events raised through InvokeAction are marshalled onto this form's thread, so it
        ''' must exist before the worker starts.
        ''' </summary>
        Private m_Form As Form
        Private m_Fisier As String
        ''' <summary>
        ''' The worker replaces this whole table once loading and filtering finish, so readers see
        ''' an empty table until then.
        ''' </summary>
        Private m_Continut As DataTable
        ''' <summary>
        ''' Failures are stored here instead of thrown, because they occur on the worker thread;
        ''' callers read them through getLastError.
        ''' </summary>
        Private m_LastError As Exception
        ''' <summary>
        ''' Holds one Camp per duplicated account: the first matching entry found.
        ''' </summary>
        Private m_Dublate As List(Of Camp)
        ''' <summary>
        ''' Oprire and the worker both write this through Interlocked, and the row loop reads it to
        ''' detect a stop request.
        ''' </summary>
        Private m_Stare As Procesare.Stare
        Private m_Tip As Model.TipImport
        Private m_Delimitator As String
        Private m_IgnoraSetarileRegionale As Boolean

#Region "public propierties"
        Private myData As Data
        Public ReadOnly Property Fisier() As String
            Get
                Return m_Fisier
            End Get
        End Property

        Public ReadOnly Property Continut() As DataTable
            Get
                Return m_Continut
            End Get
        End Property

        Public ReadOnly Property Status() As Procesare.Stare
            Get
                Return m_Stare
            End Get
        End Property

        Public ReadOnly Property StructuraDate() As Data
            Get
                Return myData
            End Get
        End Property

        Public Property Dublate() As List(Of Camp)
            Get
                Return m_Dublate
            End Get
            Set(ByVal value As List(Of Camp))
                m_Dublate = value
            End Set
        End Property

        Public Sub New(ByVal _Fisier As String, ByVal _Form As Form, ByVal _Tip As Model.TipImport, ByVal _Delimitator As String, ByVal _IgnoraSetarileRegionale As Boolean)
            m_Form = _Form
            m_Fisier = _Fisier
            m_Continut = New DataTable()
            m_Dublate = New List(Of Camp)
            m_Tip = _Tip
            m_Delimitator = _Delimitator
            m_IgnoraSetarileRegionale = _IgnoraSetarileRegionale
            myData = New Data(m_Tip)
            ' The import starts as soon as the object is built and runs alongside the caller's
            ' remaining setup.
            importaFisier()
        End Sub
#End Region

        Public Event ProgresModificat As EventHandler(Of ProgresArgs) Implements iData.ProgresModificat

        Public Event StareModificata As EventHandler(Of StareArgs) Implements iData.StareModificata

        Public Event FisierInexistent As EventHandler(Of FisierArgs) Implements iData.FisierInexistent
#End Region

        Public Sub InvokeAction(Of T)(ByVal anAction As Action(Of T), ByVal Arg As T, Optional ByVal ThrowMainFormMissingError As Boolean = True)
            ' With the flag False and no open forms, the call is silently dropped; the default
            ' True always proceeds.
            If Not ThrowMainFormMissingError AndAlso Application.OpenForms.Count = 0 Then Return

            With m_Form
                If .InvokeRequired Then
                    ' BeginInvoke only queues the call, so the worker continues without waiting
                    ' for handlers to finish.
                    .BeginInvoke(anAction, Arg)
                Else
                    anAction.Invoke(Arg)
                End If
            End With
        End Sub

        Public Sub InvokeMethod(ByVal aMethod As MethodInvoker, Optional ByVal ThrowMainFormMissingError As Boolean = True)
            If Not ThrowMainFormMissingError AndAlso Application.OpenForms.Count = 0 Then Return

            With m_Form
                If .InvokeRequired Then
                    .BeginInvoke(aMethod)
                Else
                    aMethod.Invoke()
                End If
            End With
        End Sub

        Public Sub onProgressModificat(ByVal e As ProgresArgs) Implements iData.onProgressModificat
            RaiseEvent ProgresModificat(Me, e)
        End Sub

        Public Sub onStareModificata(ByVal e As StareArgs) Implements iData.onStareModificata
            RaiseEvent StareModificata(Me, e)
        End Sub

        Public Sub onFisierInexistent(ByVal e As FisierArgs) Implements iData.onFisierInexistent
            RaiseEvent FisierInexistent(Me, e)
        End Sub

        Public Sub Oprire() Implements iData.Oprire
            ' This only requests a stop; the worker notices it at the next row in getData.
            Threading.Interlocked.Exchange(m_Stare, Procesare.Stare.Intrerupt)
        End Sub

        Public Sub importaFisier()
            Threading.Interlocked.Exchange(m_Stare, Procesare.Stare.Activ)

            Dim th As Threading.Thread = New Threading.Thread(New Threading.ParameterizedThreadStart(AddressOf getContinutFisier))
            With th
                .IsBackground = True
                ' The apartment state has to be set before Start, because it cannot be changed
                ' once the thread runs.
                .SetApartmentState(Threading.ApartmentState.STA)
                .Priority = Threading.ThreadPriority.Lowest
                .Start()
            End With
        End Sub

        Public Function Cauta(ByVal text As String) As Integer Implements iData.Cauta
            Return Nothing
        End Function

        Public Function CautaToate(ByVal text As String) As Integer Implements iData.CautaToate
            Return Nothing
        End Function

        Public Sub getContinutFisier() Implements iData.getContinutFisier
            InvokeAction(Of StareArgs)(AddressOf onStareModificata, New StareArgs(Procesare.Stare.Activ), True)

            Try
                If Not IO.File.Exists(m_Fisier) Then
                    InvokeAction(Of FisierArgs)(AddressOf onFisierInexistent, New FisierArgs(m_Fisier), True)
                    m_LastError = New IO.FileNotFoundException("Fisierul " & m_Fisier & " nu a putut fi accesat.")
                    ' Exit Try skips the Catch block and goes straight to the final state update,
                    ' so a missing file still ends with Inactiv.
                    Exit Try
                End If

                Dim Connexion As Odbc.OdbcConnection = New Odbc.OdbcConnection()
                Dim Command As Odbc.OdbcCommand = New Odbc.OdbcCommand()
                Dim Table As DataTable = New DataTable

                ' SourceDB points at the file itself, and the query below names the same path as
                ' the table.
                Connexion.ConnectionString = "Driver={Microsoft Visual FoxPro Driver};" & _
                                                    "SourceType=DBF;" & _
                                                    "SourceDB=" & m_Fisier & ";" & _
                                                    "Exclusive=No;" & _
                                                    "Collate=Machine;" & _
                                                    "NULL=NO;" & _
                                                    "DELETED=NO;" & _
                                                    "BACKGROUNDFETCH=NO;"
                Try
                    Connexion.Open()

                    Command = Connexion.CreateCommand
                    Command.CommandText = "SELECT * FROM [" & m_Fisier & "]"
                    Table.Load(Command.ExecuteReader)
                Finally
                    Command.Dispose()
                    Connexion.Dispose()
                End Try

                'toate liniile de date fisierul trebuie sa aiba si cibank si suma, altfel se elimina liniile respective
                If Table.Columns.Contains("cibank") AndAlso Table.Columns.Contains("suma") Then
                    ' The loop walks backwards so that removing a row does not shift the indices
                    ' of rows still to be visited.
                    For i As Integer = Table.Rows.Count - 1 To 0 Step -1
                        Dim user As DataRow = Table.Rows(i)
                        ' A row is kept only when both fields have a non-zero length. Because And
                        ' does not short-circuit, both lengths are evaluated.
                        If (Len(user.Item("cibank")) > 0 And Len(user.Item("suma")) > 0) Then
                        Else
                            Table.Rows.Remove(user)
                        End If
                    Next
                End If

                ' The filtered table is stored before getData runs, because getData reads
                ' m_Continut.
                m_Continut = Table
                getData(m_Tip, m_Delimitator, m_IgnoraSetarileRegionale)
            Catch ex As Exception
                m_LastError = ex
            End Try

            ' After an interruption the final Inactiv notice is skipped, the state stays
            ' Intrerupt, and getData has already announced it.
            If m_Stare <> Procesare.Stare.Intrerupt Then
                InvokeAction(Of StareArgs)(AddressOf onStareModificata, New StareArgs(Procesare.Stare.Inactiv), True)
                Threading.Interlocked.Exchange(m_Stare, Procesare.Stare.Inactiv)
            End If
        End Sub

        Public Sub getData(ByVal tip As Model.TipImport, ByVal delimitator As String, ByVal IgnoraSetarileRegionale As Boolean) Implements iData.getData
            Dim n As Integer = 0

            ' Only the FoxProDbf type is handled; any other type leaves myData unchanged.
            Select Case tip
                Case Model.TipImport.FoxProDbf
                    Dim Iban As String
                    Dim OK_Iban As Boolean
                    Dim suma As String
                    Dim OK_suma As Boolean
                    Dim sumaD As Double

                    If Not IO.File.Exists(m_Fisier) Then
                        myData.EroriImport.Add(New EroareImportDate(EroareImportDate.TipMesajEroare.FisierInexistent, "Fisierul " & m_Fisier & " nu a putut fi gasit in directorul intrare.", 0, ""))
                    End If
                    If Not m_Continut.Columns.Contains("cibank") Then
                        myData.EroriImport.Add(New EroareImportDate(EroareImportDate.TipMesajEroare.FisierInvalid, "Campul cibank nu exista in fisierul dbf.", 0, ""))
                    End If
                    If Not m_Continut.Columns.Contains("suma") Then
                        myData.EroriImport.Add(New EroareImportDate(EroareImportDate.TipMesajEroare.FisierInvalid, "Campul suma nu exista in fisierul dbf.", 0, ""))
                    End If
                    ' Missing-file and missing-column errors are collected first; any entry in
                    ' EroriImport at this point stops processing before the rows.
                    If myData.EroriImport.Count > 0 Then
                        Return
                    End If

                    For Each linie As DataRow In m_Continut.Rows
                        If m_Stare = Procesare.Stare.Intrerupt Then
                            ' This notice is raised on the worker thread itself, unlike the start
                            ' and end notices.
                            onStareModificata(New StareArgs(Procesare.Stare.Intrerupt))
                            Exit Sub
                        End If

                        n += 1
                        ' The progress value is the fraction of rows handled times 100, e.g. the
                        ' third of eight rows gives 37.5.
                        onProgressModificat(New ProgresArgs((n / m_Continut.Rows.Count) * 100))
                        Iban = linie.Item("cibank").ToString.Trim
                        suma = linie.Item("suma").ToString.Trim

                        'Validare IBAN
                        OK_Iban = Conventie.Validari.validareContIBan(Iban, Conventie.Validari.Iban.LungimiIban.Andora, True)
                        If Not OK_Iban Then
                            myData.EroriImport.Add(New EroareImportDate(EroareImportDate.TipMesajEroare.ContInvalid, "Contul iban " & Iban & " este invalid sau nu este cont PRISAVIK", n, datarowToString(linie)))
                        End If
                        'Validare suma
                        sumaD = Verificari.ValideazaSuma(suma, IgnoraSetarileRegionale)
                        ' Equals treats NaN as equal to NaN, unlike the = operator, so the NaN
                        ' returned for a bad amount is detected.
                        OK_suma = Not (sumaD.Equals(Double.NaN))
                        If Not OK_suma Then
                            myData.EroriImport.Add(New EroareImportDate(EroareImportDate.TipMesajEroare.SumaInvalida, "Suma " & suma & " nu este valida", n, datarowToString(linie)))
                        End If

                        ' A row that fails either check is not added, but it still counts toward n
                        ' and toward progress.
                        If OK_Iban And OK_suma Then
                            myData.Adauga(Iban, sumaD)
                        End If

                        'facem lista de conturi dublate
                        Dim ListaDubleCONTURI As List(Of Camp)
                        ' The match is case-insensitive over every entry added so far, so a count
                        ' above one means the account has been added at least twice.
                        ListaDubleCONTURI = myData.Continut.FindAll(Function(e As Camp) e.ContIban.ToLower = Iban.ToLower)
                        If ListaDubleCONTURI.Count > 1 Then
                            ' Each duplicated account is reported once, on its second valid
                            ' occurrence; later repeats find the same first Camp already listed.
                            If m_Dublate.Contains(ListaDubleCONTURI.Item(0)) = False Then
                                m_Dublate.Add(ListaDubleCONTURI.Item(0))
                                myData.EroriImport.Add(New EroareImportDate(EroareImportDate.TipMesajEroare.ContDublat, "Contul " & Iban & " apare de mai multe ori in fisier.", n, datarowToString(linie)))
                            End If
                        End If
                    Next
            End Select
        End Sub

        ''' <summary>
        ''' Builds the comma-joined, trimmed field values shown in error messages. TrimEnd removes
        ''' every trailing comma, so trailing empty fields disappear too, e.g. "a", "", "" gives
        ''' "a".
        ''' </summary>
        Friend Function datarowToString(ByVal row As DataRow) As String
            Dim Linie As String = ""
            For Each field As Object In row.ItemArray
                Linie = Linie & field.ToString.Trim & ","
            Next
            Return Linie.TrimEnd(",")
        End Function

        Public Function getLastError() As System.Exception Implements iData.getLastError
            Return m_LastError
        End Function

        ''' <summary>
        ''' The argument is ignored; the list returned is the one built during getData.
        ''' </summary>
        Private Function CautaDublate(ByVal data As Data) As List(Of Camp) Implements iData.CautaDublate
            Return m_Dublate
        End Function

    End Class


End Namespace
