''' <summary>
''' What the TeldaTec tests share: each test starts the program's main window (its My.Forms
''' default instance) on a UI thread of its own, with the sample F2 file in Intrare, and goes
''' through MainForm's own buttons, links, grid and handlers. The modal windows the program opens
''' are answered from a timer on that thread (Dialoguri).
''' </summary>
Friend Module TeldaTecAjutor
    Friend ReadOnly Date034 As String = System.IO.Path.Combine(AppContext.BaseDirectory, "..", "..", "..", "data", "034")
    Friend Const Mostra As String = "F2_20240315_000042_1.dat"
    Friend ReadOnly DirProgram As String = System.IO.Path.GetDirectoryName(GetType(TeldaTec.MainForm).Assembly.Location)
    Friend ReadOnly Intrare As String = System.IO.Path.Combine(DirProgram, "Intrare")
    Friend ReadOnly Iesire As String = System.IO.Path.Combine(DirProgram, "Iesire")
    Friend ReadOnly An As String = Right(CStr(Now.Year), 2)

    ''' <summary>Thrown by a test's answer to leave the program's handler at that window.</summary>
    Friend Class Oprit
        Inherits Exception
    End Class

    ''' <summary>
    ''' Notes every modal window (its title and message), each time it is shown, and closes it with
    ''' the answer Raspuns gives; an answer of None leaves the closing to Raspuns itself.
    ''' </summary>
    Friend Class Dialoguri
        Public ReadOnly Vazute As New List(Of String)
        Public Raspuns As Func(Of System.Windows.Forms.Form, System.Windows.Forms.DialogResult) = Function(f) System.Windows.Forms.DialogResult.OK
        Private ReadOnly Tratate As New HashSet(Of System.Windows.Forms.Form)
        Private WithEvents Ceas As New System.Windows.Forms.Timer With {.Interval = 30, .Enabled = True}

        Private Sub Ceas_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Ceas.Tick
            For Each f As System.Windows.Forms.Form In System.Windows.Forms.Application.OpenForms.Cast(Of System.Windows.Forms.Form).ToList()
                If f.InvokeRequired OrElse Not f.Modal OrElse Not f.Visible OrElse Not Tratate.Add(f) Then Continue For
                AddHandler f.FormClosed, Sub(w, a) Tratate.Remove(CType(w, System.Windows.Forms.Form))
                Dim mesaj = f.Controls.Find("MesajLabel", True)
                Vazute.Add(f.Text & ": " & If(mesaj.Length > 0, mesaj(0).Text, ""))
                Dim r = Raspuns(f)
                If r <> System.Windows.Forms.DialogResult.None Then f.DialogResult = r
            Next
        End Sub

        Public Sub Opreste()
            Ceas.Dispose()
        End Sub
    End Class

    ''' <summary>
    ''' Lays Intrare with the sample under the given names, starts the main window on a new UI
    ''' thread and runs the test there; the window is disposed at the end (closing it would end
    ''' the process).
    ''' </summary>
    Friend Sub Ruleaza(ByVal test As Action(Of TeldaTec.MainForm, Dialoguri), ByVal ParamArray fisiereF2 As String())
        For Each d In {Intrare, Iesire}
            If System.IO.Directory.Exists(d) Then System.IO.Directory.Delete(d, True)
        Next
        System.IO.Directory.CreateDirectory(Intrare)
        For Each nume In If(fisiereF2.Length > 0, fisiereF2, {Mostra})
            System.IO.File.Copy(System.IO.Path.Combine(Date034, Mostra), System.IO.Path.Combine(Intrare, nume))
        Next

        Dim eroare As System.Runtime.ExceptionServices.ExceptionDispatchInfo = Nothing
        Dim t As New System.Threading.Thread(
            Sub()
                Dim dialoguri As Dialoguri = Nothing
                Try
                    System.Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
                    System.Windows.Forms.Application.SetUnhandledExceptionMode(System.Windows.Forms.UnhandledExceptionMode.ThrowException, True)
                    TeldaTec.My.MySettings.Default.inchideFaraConfirmare = False
                    dialoguri = New Dialoguri()
                    Dim f As TeldaTec.MainForm = TeldaTec.My.MyProject.Forms.MainForm
                    f.Show()
                    System.Windows.Forms.Application.DoEvents()
                    test(f, dialoguri)
                Catch ex As Exception
                    eroare = System.Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex)
                Finally
                    If dialoguri IsNot Nothing Then dialoguri.Opreste()
                    For Each fereastra In System.Windows.Forms.Application.OpenForms.Cast(Of System.Windows.Forms.Form).Where(Function(w) Not w.InvokeRequired).ToList()
                        fereastra.Dispose()
                    Next
                End Try
            End Sub)
        t.SetApartmentState(System.Threading.ApartmentState.STA)
        t.Start()
        Assert.True(t.Join(120000), "the window's thread did not finish")
        If eroare IsNot Nothing Then eroare.Throw()
    End Sub

    Friend Sub Asteapta(ByVal conditie As Func(Of Boolean))
        Dim limita = Now.AddSeconds(20)
        Do Until conditie() OrElse Now > limita
            System.Windows.Forms.Application.DoEvents()
            System.Threading.Thread.Sleep(10)
        Loop
        Assert.True(conditie(), "the window did not get there")
    End Sub

    Friend Sub Clic(ByVal link As System.Windows.Forms.LinkLabel)
        GetType(System.Windows.Forms.LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(link, {New System.Windows.Forms.LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    ''' <summary>Types a sum into the grid's Suma cell of a row, as the user edits it.</summary>
    Friend Sub Suma(ByVal f As TeldaTec.MainForm, ByVal rand As Integer, ByVal text As String)
        Dim g = f.ViramenteDataGridView
        g.CurrentCell = g(3, rand)
        g.BeginEdit(True)
        g.EditingControl.Text = text
        g.EndEdit()
    End Sub

    ''' <summary>Steps 0 and 1: convention "42", currency RON, company "Firma Test".</summary>
    Friend Sub PanaLaPasul2(ByVal f As TeldaTec.MainForm)
        f.InainteButton.PerformClick()
        f.idConventieComboBox.Text = "42"
        f.NumeSocietateTextBox.Text = "Firma Test"
        f.InainteButton.PerformClick()
    End Sub

    ''' <summary>Steps 0 to 2: as PanaLaPasul2, then the sample F2 file read into the amounts grid.</summary>
    Friend Sub PanaLaPasul3(ByVal f As TeldaTec.MainForm)
        PanaLaPasul2(f)
        f.InainteButton.PerformClick()
    End Sub

    ''' <summary>
    ''' On to the DAT file: the F2 file read, 1500.50 and 999.999 typed, 21 December of this year
    ''' confirmed.
    ''' </summary>
    Friend Sub PanaLaPasul5(ByVal f As TeldaTec.MainForm, ByVal d As Dialoguri)
        PanaLaPasul3(f)
        Suma(f, 0, "1500.50")
        Suma(f, 1, "999.999")
        f.InainteButton.PerformClick()
        f.LunaComboBox.SelectedIndex = 11
        f.ZiuaComboBox.SelectedIndex = 20
        d.Raspuns = Function(w) System.Windows.Forms.DialogResult.Yes
        f.InainteButton.PerformClick()
    End Sub

    ''' <summary>The F2/DAT files' coding: the two halves of every byte swapped, the same both ways.</summary>
    Friend Function Inversat(ByVal octeti As Byte()) As Byte()
        Return octeti.Select(Function(b) CByte((b Mod 16) * 16 + b \ 16)).ToArray()
    End Function

    Friend Function Decodat(ByVal fisier As String) As String
        Return System.Text.Encoding.ASCII.GetString(Inversat(System.IO.File.ReadAllBytes(fisier)))
    End Function
End Module
