' Loads a text file of account and amount records on a background thread and turns its lines into
' a Data object, recording an error for each malformed line, invalid account, invalid amount or
' repeated account. The constructor stores the settings and calls importaFisier, which starts a
' thread running getContinutFisier; that method reads the non-empty lines into m_Continut and then
' calls getData, whose layout branch is chosen by the import type. m_Stare is shared between that
' thread and callers: Oprire sets it to Intrerupt and the parse loop checks it before each line.
' Progress, state and missing-file notices are raised through InvokeAction so handlers run on the
' form's thread.
Imports System.IO
Imports System.Threading
Namespace Import
Public Class FisierText
    Implements iData
    ''' <summary>
    ''' Form used to marshal event raising onto its UI thread; InvokeAction and InvokeMethod
    ''' dereference it whenever they get past the open-forms check.
    ''' </summary>
    Private m_Form As Form
    Private m_Fisier As String
    ''' <summary>
    ''' Non-empty lines of the file in read order; positions reported in errors count these lines,
    ''' so a file with blank lines gives positions lower than its physical line numbers.
    ''' </summary>
    Private m_Continut As List(Of String)
    ''' <summary>
    ''' Exception caught in getContinutFisier and exposed by getLastError; stays Nothing when
    ''' reading and parsing finish without throwing.
    ''' </summary>
    Private m_LastError As Exception
    ''' <summary>
    ''' First entry of each account seen more than once, added once per account by getData;
    ''' CautaDublate appends to the same list.
    ''' </summary>
    Private m_Dublate As List(Of Camp)
    ''' <summary>
    ''' Written with Interlocked.Exchange by callers and by the import thread; read directly by the
    ''' parse loop and at the end of getContinutFisier.
    ''' </summary>
    Private m_Stare As Procesare.Stare
    ''' <summary>
    ''' Chooses which field layout getData applies to each line.
    ''' </summary>
    Private m_Tip As Model.TipImport
    Private m_Delimitator As String
    ''' <summary>
    ''' Passed unchanged to Verificari.ValideazaSuma for every amount.
    ''' </summary>
    Private m_IgnoraSetarileRegionale As Boolean

    Private myData As Data

    Public ReadOnly Property NumarLinii() As Integer
        Get
            ' Counts stored non-empty lines, so it grows while the import thread is still reading.
            Return m_Continut.Count
        End Get
    End Property

    Public ReadOnly Property ContinutFisier() As List(Of String)
        Get
            ContinutFisier = m_Continut
        End Get
    End Property

    Public ReadOnly Property StructuraDate() As Data
        Get
            Return myData
        End Get
    End Property

    Public ReadOnly Property Fisier() As String
        Get
            Return m_Fisier
        End Get
    End Property

    Public ReadOnly Property Status() As Procesare.Stare
        Get
            Return m_Stare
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

    Public Event ProgresModificat As EventHandler(Of ProgresArgs) Implements iData.ProgresModificat
    Public Event StareModificata As EventHandler(Of StareArgs) Implements iData.StareModificata
    Public Event FisierInexistent As EventHandler(Of FisierArgs) Implements iData.FisierInexistent


    Public Sub onProgressModificat(ByVal e As ProgresArgs) Implements iData.onProgressModificat
        RaiseEvent ProgresModificat(Me, e)
    End Sub

    Public Sub onStareModificata(ByVal e As StareArgs) Implements iData.onStareModificata
        RaiseEvent StareModificata(Me, e)
    End Sub

    Public Sub onFisierInexistent(ByVal e As FisierArgs) Implements iData.onFisierInexistent
        RaiseEvent FisierInexistent(Me, e)
    End Sub

    ''' <summary>
    ''' Runs anAction with Arg on the form's thread: from another thread it is posted with
    ''' BeginInvoke and returns without waiting, so the handler runs later in queue order; on the
    ''' form's own thread it runs at once. With ThrowMainFormMissingError False and no open forms,
    ''' the call is dropped.
    ''' </summary>
    Public Sub InvokeAction(Of T)(ByVal anAction As Action(Of T), ByVal Arg As T, Optional ByVal ThrowMainFormMissingError As Boolean = True)
        If Not ThrowMainFormMissingError AndAlso Application.OpenForms.Count = 0 Then Exit Sub
        With m_Form
            If .InvokeRequired Then
                .BeginInvoke(anAction, Arg)
            Else
                anAction.Invoke(Arg)
            End If
        End With
    End Sub

    ''' <summary>
    ''' Same marshalling as InvokeAction, for a parameterless MethodInvoker.
    ''' </summary>
    Public Sub InvokeMethod(ByVal aMethod As Windows.Forms.MethodInvoker, Optional ByVal ThrowMainFormMissingError As Boolean = True)
        If Not ThrowMainFormMissingError AndAlso Application.OpenForms.Count = 0 Then Exit Sub
        With m_Form
            If .InvokeRequired Then
                .BeginInvoke(aMethod)
            Else
                aMethod.Invoke()
            End If
        End With
    End Sub

    ''' <summary>
    ''' Stores the settings and starts the import at once, so a new instance is already reading;
    ''' results are complete once StareModificata reports Inactiv.
    ''' </summary>
    Sub New(ByVal _Fisier As String, ByVal _Form As Form, ByVal _Tip As Model.TipImport, ByVal _Delimitator As String, ByVal _IgnoraSetarileRegionale As Boolean)
        m_Form = _Form
        m_Fisier = _Fisier
        m_Continut = New List(Of String)
        m_Dublate = New List(Of Camp)
        m_Tip = _Tip
        m_Delimitator = _Delimitator
        m_IgnoraSetarileRegionale = _IgnoraSetarileRegionale

        ' myData must exist before importaFisier starts the thread, since getData fills it.
        myData = New Data(m_Tip)
        importaFisier()
    End Sub

    Public Sub importaFisier()
        ' Set to Activ before the thread starts so Status reads Activ immediately; the thread
        ' never writes Activ itself, so an Oprire made right after construction is kept.
        Interlocked.Exchange(m_Stare, Procesare.Stare.Activ)

        Dim importThread As New System.Threading.Thread(New System.Threading.ParameterizedThreadStart(AddressOf Me.getContinutFisier))
        With importThread
            ' Background thread, so an unfinished import does not keep the process alive at exit.
            .IsBackground = True
            .SetApartmentState(Threading.ApartmentState.STA)
            .Priority = Threading.ThreadPriority.Lowest
            .Start()
        End With
    End Sub

    Public Sub Oprire() Implements iData.Oprire
        ' Only flags the request; the parse loop notices it before its next line and stops, while
        ' reading of the file itself is not interrupted.
        Interlocked.Exchange(m_Stare, Procesare.Stare.Intrerupt)
    End Sub

    Public Function Cauta(ByVal text As String) As Integer Implements iData.Cauta
        ' Case-insensitive substring search over the stored lines; returns the index of the first
        ' line containing text, or -1 when none does. An empty text matches the first line.
        Return m_Continut.FindIndex(Function(e As String) e.ToLower.Contains(text.ToLower))
    End Function

    Public Function CautaToate(ByVal text As String) As Integer Implements iData.CautaToate
        ' Counts stored lines containing text case-insensitively, e.g. an account found in the
        ' second and seventh lines gives 2.
        Return m_Continut.FindAll(Function(e As String) e.ToLower.Contains(text.ToLower)).Count
    End Function

    ''' <summary>
    ''' Import thread body: announces Activ, loads the lines, parses them, then announces Inactiv
    ''' unless stopped.
    ''' </summary>
    Private Sub getContinutFisier() Implements iData.getContinutFisier
        InvokeAction(Of StareArgs)(AddressOf onStareModificata, New StareArgs(Procesare.Stare.Activ))

        Try
            ' A missing file leaves m_Continut empty; getData still runs and is where the missing
            ' file is reported.
            If System.IO.File.Exists(m_Fisier) Then
                Using fisier As New System.IO.StreamReader(m_Fisier)
                    While Not fisier.EndOfStream
                        Dim linie As String = fisier.ReadLine
                        ' Zero-length lines are dropped here, so no parse branch sees one; lines
                        ' of only spaces are kept.
                        If linie.Length > 0 Then m_Continut.Add(linie)
                    End While
                End Using
            End If

            getData(m_Tip, m_Delimitator, m_IgnoraSetarileRegionale)
        Catch ex As Exception
            ' Any exception from reading or parsing ends the import; callers learn of it only
            ' through getLastError, and the Inactiv notice below is still raised.
            m_LastError = ex
        End Try

        ' After Oprire the loop in getData has already raised Intrerupt, so no Inactiv notice
        ' follows and m_Stare stays Intrerupt.
        If Not m_Stare = Procesare.Stare.Intrerupt Then
            InvokeAction(Of StareArgs)(AddressOf onStareModificata, New StareArgs(Procesare.Stare.Inactiv))
            Interlocked.Exchange(m_Stare, Procesare.Stare.Inactiv)
        End If
    End Sub

    ''' <summary>
    ''' Validates each stored line by the layout of tip and adds each line with a valid account and
    ''' amount to myData; every problem becomes an EroareImportDate carrying the 1-based position
    ''' among stored lines and the raw line.
    ''' </summary>
    Private Sub getData(ByVal tip As Model.TipImport, ByVal delimitator As String, ByVal IgnoraSetarileRegionale As Boolean) Implements iData.getData
        Dim iPozitieLinie As Integer = 0
        ' Checked again here because getContinutFisier reads nothing for a missing file; the error
        ' has position 0 and an empty line.
        If Not System.IO.File.Exists(m_Fisier) Then
            myData.EroriImport.Add(New EroareImportDate(EroareImportDate.TipMesajEroare.FisierInexistent, "Fisierul " & m_Fisier & " nu a putut fi gasit in directorul intrare.", 0, ""))
            InvokeAction(Of FisierArgs)(AddressOf onFisierInexistent, New FisierArgs(m_Fisier))
            Exit Sub
        End If

        Select Case tip
            Case Model.TipImport.FisierText
                For Each linie In m_Continut
                    If m_Stare = Procesare.Stare.Intrerupt Then
                        InvokeAction(Of StareArgs)(AddressOf onStareModificata, New StareArgs(Procesare.Stare.Intrerupt))
                        Exit Sub
                    End If

                    iPozitieLinie += 1
                    InvokeAction(Of ProgresArgs)(AddressOf onProgressModificat, New ProgresArgs(CInt(iPozitieLinie / m_Continut.Count * 100)))

                    ' Needs at least two delimited fields: with delimiter ";" the line "ACC;12.50"
                    ' has UBound 1 and passes, while a line without the delimiter has UBound 0 and
                    ' is rejected.
                    If UBound(Split(linie, delimitator)) < 1 Then
                        myData.EroriImport.Add(New EroareImportDate(EroareImportDate.TipMesajEroare.FisierInvalid, "Linie date in format gresit.", iPozitieLinie, linie))
                        Continue For
                    End If

                    ' Field 0 is the account and field 1 the amount; quotes are trimmed before
                    ' spaces, so a quote is removed only when it is the very first or last
                    ' character of the field.
                    Dim ibanDecript As String = Split(linie, delimitator)(0).TrimStart(""""c).TrimEnd(""""c).Trim
                    Dim SumaString As String = Split(linie, delimitator)(1).TrimStart(""""c).TrimEnd(""""c).Trim
                    Dim ValidContIban As Boolean = Conventie.Validari.validareContIBan(ibanDecript, Conventie.Validari.Iban.LungimiIban.Andora, True)

                    ' An invalid account and an invalid amount on the same line each add their own
                    ' error.
                    If Not ValidContIban Then myData.EroriImport.Add(New EroareImportDate(EroareImportDate.TipMesajEroare.ContInvalid, "Contul iban " & ibanDecript & " este invalid sau nu este cont PRISAVIK", iPozitieLinie, linie))

                    Dim Suma As Double = Verificari.ValideazaSuma(SumaString, IgnoraSetarileRegionale)
                    ' ValideazaSuma signals an unparsable amount with NaN; Double.Equals treats
                    ' NaN as equal to NaN, which makes this test work where = would not.
                    Dim ValidSuma As Boolean = Not Suma.Equals(Double.NaN)
                    If Not ValidSuma Then myData.EroriImport.Add(New EroareImportDate(EroareImportDate.TipMesajEroare.SumaInvalida, "Suma " & SumaString & " nu este valida", iPozitieLinie, linie))

                    ' The amount is stored as CStr of the Double, which formats it with the
                    ' current culture.
                    If ValidContIban And ValidSuma Then myData.Adauga(ibanDecript, CStr(Suma))

                    ' Finds entries already in myData with this account, compared
                    ' case-insensitively; the check runs even when this line was rejected.
                    Dim campPentruCont = myData.Continut.FindAll(Function(e As Camp) e.ContIban.ToLower = ibanDecript.ToLower)
                    ' Flags an account once: on its second stored occurrence the first entry is
                    ' recorded with one ContDublat error; a third occurrence finds that entry
                    ' already in m_Dublate and adds nothing.
                    If campPentruCont.Count > 1 AndAlso Not m_Dublate.Contains(campPentruCont(0)) Then
                        m_Dublate.Add(campPentruCont(0))
                        myData.EroriImport.Add(New EroareImportDate(EroareImportDate.TipMesajEroare.ContDublat, "Contul " & ibanDecript & " apare de mai multe ori in fisier.", iPozitieLinie, linie))
                    End If
                Next
            Case Model.TipImport.Autosalvare
                For Each linie In m_Continut
                    If m_Stare = Procesare.Stare.Intrerupt Then
                        InvokeAction(Of StareArgs)(AddressOf onStareModificata, New StareArgs(Procesare.Stare.Intrerupt))
                        Exit Sub
                    End If

                    iPozitieLinie += 1
                    InvokeAction(Of ProgresArgs)(AddressOf onProgressModificat, New ProgresArgs(CInt(iPozitieLinie / m_Continut.Count * 100)))

                    ' Autosalvare lines need at least four fields; field 0 is the account and
                    ' field 3 the amount, while fields 1 and 2 are ignored.
                    If UBound(Split(linie, delimitator)) < 3 Then
                        myData.EroriImport.Add(New EroareImportDate(EroareImportDate.TipMesajEroare.FisierInvalid, "Linie date in format gresit.", iPozitieLinie, linie))
                        Continue For
                    End If

                    Dim ibanDecript As String = Split(linie, delimitator)(0).TrimStart(""""c).TrimEnd(""""c).Trim
                    Dim SumaString As String = Split(linie, delimitator)(3).TrimStart(""""c).TrimEnd(""""c).Trim
                    Dim ValidContIban As Boolean = Conventie.Validari.validareContIBan(ibanDecript, Conventie.Validari.Iban.LungimiIban.Andora, True)

                    If Not ValidContIban Then myData.EroriImport.Add(New EroareImportDate(EroareImportDate.TipMesajEroare.ContInvalid, "Contul iban " & ibanDecript & " este invalid sau nu este cont PRISAVIK", iPozitieLinie, linie))

                    Dim Suma As Double = Verificari.ValideazaSuma(SumaString, IgnoraSetarileRegionale)
                    Dim ValidSuma As Boolean = Not Suma.Equals(Double.NaN)
                    If Not ValidSuma Then myData.EroriImport.Add(New EroareImportDate(EroareImportDate.TipMesajEroare.SumaInvalida, "Suma " & SumaString & " nu este valida", iPozitieLinie, linie))

                    If ValidContIban And ValidSuma Then myData.Adauga(ibanDecript, CStr(Suma))

                    Dim campPentruCont = myData.Continut.FindAll(Function(e As Camp) e.ContIban.ToLower = ibanDecript.ToLower)
                    If campPentruCont.Count > 1 AndAlso Not m_Dublate.Contains(campPentruCont(0)) Then
                        m_Dublate.Add(campPentruCont(0))
                        myData.EroriImport.Add(New EroareImportDate(EroareImportDate.TipMesajEroare.ContDublat, "Contul " & ibanDecript & " apare de mai multe ori in fisier.", iPozitieLinie, linie))
                    End If
                Next
            Case Model.TipImport.Edusal
                For Each linie In m_Continut
                    If m_Stare = Procesare.Stare.Intrerupt Then
                        InvokeAction(Of StareArgs)(AddressOf onStareModificata, New StareArgs(Procesare.Stare.Intrerupt))
                        Exit Sub
                    End If

                    iPozitieLinie += 1
                    InvokeAction(Of ProgresArgs)(AddressOf onProgressModificat, New ProgresArgs(CInt(iPozitieLinie / m_Continut.Count * 100)))

                    ' Edusal lines need at least five fields, with the account in field 3 and the
                    ' amount in field 4.
                    If UBound(Split(linie, delimitator)) < 4 Then
                        myData.EroriImport.Add(New EroareImportDate(EroareImportDate.TipMesajEroare.FisierInvalid, "Linie date in format gresit.", iPozitieLinie, linie))
                        Continue For
                    End If

                    ' Every double quote in the field is removed wherever it sits, and surrounding
                    ' spaces are kept, unlike the other delimited layouts.
                    Dim ibanDecript As String = Split(linie, delimitator)(3).Replace("""", "")
                    Dim SumaString As String = Split(linie, delimitator)(4).Replace("""", "")
                    Dim ValidContIban As Boolean = Conventie.Validari.validareContIBan(ibanDecript, Conventie.Validari.Iban.LungimiIban.Andora, True)

                    If Not ValidContIban Then myData.EroriImport.Add(New EroareImportDate(EroareImportDate.TipMesajEroare.ContInvalid, "Contul iban " & ibanDecript & " este invalid sau nu este cont PRISAVIK", iPozitieLinie, linie))

                    Dim Suma As Double = Verificari.ValideazaSuma(SumaString, IgnoraSetarileRegionale)
                    Dim ValidSuma As Boolean = Not Suma.Equals(Double.NaN)
                    If Not ValidSuma Then myData.EroriImport.Add(New EroareImportDate(EroareImportDate.TipMesajEroare.SumaInvalida, "Suma " & SumaString & " nu este valida", iPozitieLinie, linie))

                    If ValidContIban And ValidSuma Then myData.Adauga(ibanDecript, CStr(Suma))

                    Dim campPentruCont = myData.Continut.FindAll(Function(e As Camp) e.ContIban.ToLower = ibanDecript.ToLower)
                    If campPentruCont.Count > 1 AndAlso Not m_Dublate.Contains(campPentruCont(0)) Then
                        m_Dublate.Add(campPentruCont(0))
                        myData.EroriImport.Add(New EroareImportDate(EroareImportDate.TipMesajEroare.ContDublat, "Contul " & ibanDecript & " apare de mai multe ori in fisier.", iPozitieLinie, linie))
                    End If
                Next
            Case Model.TipImport.FisierDAT
                For Each linie In m_Continut
                    If m_Stare = Procesare.Stare.Intrerupt Then
                        InvokeAction(Of StareArgs)(AddressOf onStareModificata, New StareArgs(Procesare.Stare.Intrerupt))
                        Exit Sub
                    End If

                    iPozitieLinie += 1
                    ' The first and last stored lines are skipped without a progress notice, so a
                    ' file of two stored lines or fewer yields no entries.
                    If iPozitieLinie = 1 Or iPozitieLinie = m_Continut.Count Then Continue For

                    InvokeAction(Of ProgresArgs)(AddressOf onProgressModificat, New ProgresArgs(CInt(iPozitieLinie / m_Continut.Count * 100)))

                    ' Fixed-width records of 37 characters after trimming: 24 for the account and
                    ' 13 for the amount, with no delimiter.
                    If Not linie.Trim.Length = 37 Then
                        myData.EroriImport.Add(New EroareImportDate(EroareImportDate.TipMesajEroare.FisierInvalid, "Linie date in format gresit.", iPozitieLinie, linie))
                        Continue For
                    End If

                    Dim ibanDecript As String = linie.Substring(0, 24)
                    ' The amount is everything from character 24 onward.
                    Dim SumaString As String = linie.Substring(24)
                    Dim ValidContIban As Boolean = Conventie.Validari.validareContIBan(ibanDecript, Conventie.Validari.Iban.LungimiIban.Andora, True)

                    If Not ValidContIban Then myData.EroriImport.Add(New EroareImportDate(EroareImportDate.TipMesajEroare.ContInvalid, "Contul iban " & ibanDecript & " este invalid sau nu este cont PRISAVIK", iPozitieLinie, linie))

                    Dim Suma As Double = Verificari.ValideazaSuma(SumaString, IgnoraSetarileRegionale)
                    Dim ValidSuma As Boolean = Not Suma.Equals(Double.NaN)
                    If Not ValidSuma Then
                        myData.EroriImport.Add(New EroareImportDate(EroareImportDate.TipMesajEroare.SumaInvalida, "Suma " & SumaString & " nu este valida", iPozitieLinie, linie))
                    Else
                        ' The parsed value is divided by 100, so 12345 is stored as 123.45; error
                        ' messages keep the raw text.
                        Suma /= 100
                    End If

                    If ValidContIban And ValidSuma Then myData.Adauga(ibanDecript, CStr(Suma))

                    Dim campPentruCont = myData.Continut.FindAll(Function(e As Camp) e.ContIban.ToLower = ibanDecript.ToLower)
                    If campPentruCont.Count > 1 AndAlso Not m_Dublate.Contains(campPentruCont(0)) Then
                        m_Dublate.Add(campPentruCont(0))
                        myData.EroriImport.Add(New EroareImportDate(EroareImportDate.TipMesajEroare.ContDublat, "Contul " & ibanDecript & " apare de mai multe ori in fisier.", iPozitieLinie, linie))
                    End If
                Next
        End Select
    End Sub

    ''' <summary>
    ''' Returns the exception caught during the import, or Nothing.
    ''' </summary>
    Public Function getLastError() As Exception Implements iData.getLastError
        Return m_LastError
    End Function

    ''' <summary>
    ''' Separate pass over a given Data: each entry whose account appears as a substring in more
    ''' than one stored line is appended to m_Dublate with an error at position 0, so an account on
    ''' two lines adds both of its entries, without the once-per-account rule getData uses.
    ''' </summary>
    Public Function CautaDublate(ByVal myData As Data) As List(Of Camp) Implements iData.CautaDublate
        For Each campCurent As Camp In myData.Continut
            If CautaToate(campCurent.ContIban) > 1 Then
                m_Dublate.Add(campCurent)
                myData.EroriImport.Add(New EroareImportDate(EroareImportDate.TipMesajEroare.ContDublat, "Contul " & campCurent.ContIban & " apare de mai multe ori in fisier.", 0, ""))
            End If
        Next

        ' Returns the shared list itself, so the caller also sees the entries getData added.
        Return m_Dublate
    End Function
End Class
End Namespace
