Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program keeps its data and its forms in shared default instances, so every test runs on
''' one window thread, on one copy of the built database, opened the way Main opens it.
''' </summary>
Friend Module Interfaccia
    Private Filo As Thread
    Private Ancora As Control
    Private Cartella As String

    ''' <summary>Runs the action on the window thread and rethrows what it throws.</summary>
    Friend Sub Esegui(azione As Action)
        If Filo Is Nothing Then
            Dim pronto As New ManualResetEvent(False)
            Filo = New Thread(Sub()
                                  Ancora = New Control()
                                  Ancora.CreateControl()
                                  pronto.Set()
                                  Application.Run()
                              End Sub)
            Filo.SetApartmentState(ApartmentState.STA)
            Filo.IsBackground = True
            Filo.Start()
            pronto.WaitOne()
        End If
        Dim errore As Exception = Nothing
        Ancora.Invoke(Sub()
                          Try
                              azione()
                          Catch ex As Exception
                              errore = ex
                          End Try
                      End Sub)
        If errore IsNot Nothing Then ExceptionDispatchInfo.Capture(errore).Throw()
    End Sub

    ''' <summary>
    ''' Runs the action while answering every modal window it opens: a message box is noted
    ''' ("title: text") and answered with the buttons named in turn, the last of them again once they
    ''' run out, else with its last button; any other window is handed to risposta, or closed.
    ''' </summary>
    Friend Function Dialoghi(azione As Action, Optional risposta As Action(Of Form) = Nothing, Optional nomiPulsanti As String() = Nothing) As List(Of String)
        Dim visti As New List(Of String)
        Dim inCorso As New HashSet(Of Form)
        Dim errore As Exception = Nothing
        Dim orologio As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler orologio.Tick, Sub()
                                      For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                          If Not f.Modal OrElse Not f.Visible OrElse inCorso.Contains(f) Then Continue For
                                          Dim testo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                          If testo IsNot Nothing Then
                                              visti.Add(f.Text & ": " & CStr(testo.GetValue(f)))
                                              ' The buttons named answer in turn, else the last: OK, No or Cancel.
                                              Dim pulsanti = f.Controls.OfType(Of Button)()
                                              If nomiPulsanti Is Nothing Then pulsanti.Last().PerformClick() Else pulsanti.First(Function(b) b.Text = nomiPulsanti(Math.Min(visti.Count, nomiPulsanti.Length) - 1)).PerformClick()
                                          ElseIf risposta IsNot Nothing Then
                                              inCorso.Add(f)
                                              ' Posted, so that the clock goes on answering what the answer opens.
                                              Ancora.BeginInvoke(Sub()
                                                                     Try
                                                                         risposta(f)
                                                                     Catch ex As Exception
                                                                         If errore Is Nothing Then errore = ex
                                                                         f.Close()
                                                                     End Try
                                                                 End Sub)
                                          Else
                                              f.Close()
                                          End If
                                      Next
                                  End Sub
        orologio.Start()
        Try
            azione()
        Finally
            orologio.Stop()
        End Try
        If errore IsNot Nothing Then ExceptionDispatchInfo.Capture(errore).Throw()
        Return visti
    End Function

    ''' <summary>
    ''' Opens a window from the belt window's menu item or button of that name, as its click does,
    ''' works in it and closes it; returns the messages shown meanwhile.
    ''' </summary>
    Friend Function ApreDaCinghie(voce As String, azioni As Action(Of Form), Optional nomiPulsanti As String() = Nothing) As List(Of String)
        Dim messaggi As List(Of String) = Nothing
        Esegui(Sub() messaggi = Dialoghi(Sub() Gestore(Forms.FrmCalcolaCinghie, "ApreArchivi_Click", Membro(Forms.FrmCalcolaCinghie, voce)),
                                         Sub(f)
                                             Try
                                                 azioni(f)
                                             Finally
                                                 f.Close()
                                             End Try
                                         End Sub, nomiPulsanti))
        Return messaggi
    End Function

    ''' <summary>Lets the window thread handle the messages waiting for it.</summary>
    Friend Sub Attendi()
        For i = 1 To 5
            Application.DoEvents()
            Thread.Sleep(20)
        Next
    End Sub

    ''' <summary>
    ''' Presses the keys (SendKeys' notation) in the control, through Mono's own key handling, as
    ''' SendKeys does; SendKeys itself finds no active window under Xvfb without a window manager.
    ''' </summary>
    Friend Sub Premi(controllo As Control, tasti As String)
        controllo.Focus()
        GetType(SendKeys).GetMethod("Parse", BindingFlags.NonPublic Or BindingFlags.Static).Invoke(Nothing, {tasti})
        Dim coda = CType(GetType(SendKeys).GetField("keys", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing), Collections.Queue)
        GetType(SendKeys).Assembly.GetType("System.Windows.Forms.XplatUI").GetMethod("SendInput", BindingFlags.NonPublic Or BindingFlags.Static).Invoke(Nothing, {controllo.Handle, coda})
        coda.Clear()
        Attendi()
    End Sub

    ''' <summary>The control of that name, anywhere inside the form.</summary>
    Friend Function Trova(Of T As Control)(contenitore As Control, nome As String) As T
        Return CType(contenitore.Controls.Find(nome, True).First(), T)
    End Function

    ''' <summary>Runs a private handler of a form as the control's event would.</summary>
    Friend Sub Gestore(oggetto As Object, nome As String, Optional mittente As Object = Nothing)
        oggetto.GetType().GetMethod(nome, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(oggetto, {mittente, EventArgs.Empty})
    End Sub

    ''' <summary>A control or menu item of a form, by name.</summary>
    Friend Function Membro(oggetto As Object, nome As String) As Object
        Return oggetto.GetType().GetProperty(nome, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(oggetto)
    End Function

    ''' <summary>The folder that holds the tests' copy of the built database.</summary>
    Friend ReadOnly Property CartellaDati As String
        Get
            Return Cartella
        End Get
    End Property

    ''' <summary>
    ''' Once: a copy of the built database becomes the program's DataDirectory, then the start
    ''' of Main runs (decimal separator, ApreDatabase, CaricaDatiCinghie).
    ''' </summary>
    Friend Sub Avvia()
        If Cartella IsNot Nothing Then Return
        Cartella = IO.Path.Combine(IO.Path.GetTempPath(), "DatiCinghie" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(Cartella)
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DatiCinghie.mdb"), IO.Path.Combine(Cartella, "DatiCinghie.mdb"))
        Esegui(Sub()
                   AppDomain.CurrentDomain.SetData("DataDirectory", Cartella)
                   VBInizio.Separatore_Decimale()
                   Assert.True(ApreDatabase())
                   CaricaDatiCinghie()
               End Sub)
    End Sub

    ''' <summary>
    ''' After the start, the main window with the belt window inside it, as Main shows them
    ''' once the splash is passed.
    ''' </summary>
    Friend Sub ApreFinestre()
        Avvia()
        Esegui(Sub()
                   If Not Forms.FRmInizio.Visible Then Forms.FRmInizio.Show()
                   If Not Forms.FrmCalcolaCinghie.Visible Then Gestore(Forms.FRmInizio, "CmdCinghie_Click")
                   Attendi()
               End Sub)
    End Sub

    ''' <summary>The program's default form instances.</summary>
    Friend ReadOnly Property Forms As CalcoliMeccanici.My.MyProject.MyForms
        Get
            Return CalcoliMeccanici.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>VBInizio's private ApreDatabase, as Main calls it.</summary>
    Friend Function ApreDatabase() As Boolean
        Return CBool(GetType(VBInizio).GetMethod("ApreDatabase", BindingFlags.NonPublic Or BindingFlags.Static).Invoke(Nothing, Nothing))
    End Function
End Module
