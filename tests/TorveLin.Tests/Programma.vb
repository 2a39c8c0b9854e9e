<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's own forms for the tests, with the stand-ins of stubs/: the portale web
''' server (through http_proxy) and the mono-webkit browser engine (beside the tests).
''' </summary>
Friend Module Programma

    Private server As Process
    ''' <summary>
    ''' The lines the stand-in server has written: the request lines it has received.
    ''' </summary>
    Private registro As New List(Of String)
    ''' <summary>
    ''' What went wrong while a test was answering a dialog.
    ''' </summary>
    Private erroreNelDialogo As Exception
    Friend Const Portale As String = "http://www.tuner-help.example/radio/?"

    ''' <summary>
    ''' The program's default instances (My.Forms), which belong to the thread that uses them.
    ''' </summary>
    Friend ReadOnly Property Moduli As Global.TorveLin.My.MyProject.MyForms
        Get
            Return Global.TorveLin.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Once a run: starts the stand-in server on a free port and points the engine at it; copies
    ''' the program's data files beside the host process, where Application.StartupPath (the
    ''' program folder) points.
    ''' </summary>
    Private Sub Prepara()
        If server IsNot Nothing Then Exit Sub
        Dim libera As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        libera.Start()
        Dim porta As Integer = CType(libera.LocalEndpoint, Net.IPEndPoint).Port
        libera.Stop()
        Dim cartella As String = AppDomain.CurrentDomain.BaseDirectory
        server = Process.Start(New ProcessStartInfo("mono", """" & IO.Path.Combine(cartella, "portale.exe") & """ " & porta) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        AddHandler server.OutputDataReceived,
            Sub(s, e)
                SyncLock registro
                    registro.Add(e.Data)
                End SyncLock
            End Sub
        server.BeginOutputReadLine()
        ' Its first line says that it is listening.
        Threading.SpinWait.SpinUntil(Function() registro.Count > 0, 10000)
        Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & porta)
        Environment.SetEnvironmentVariable("MONO_BROWSER_ENGINE", "webkit")
        Dim copiati As New List(Of String)
        For Each nome As String In {"avviso1.htm", "stazioni.txt"}
            copiati.Add(IO.Path.Combine(Application.StartupPath, nome))
            IO.File.Copy(IO.Path.Combine(cartella, nome), copiati.Last(), True)
        Next
        AddHandler AppDomain.CurrentDomain.DomainUnload,
            Sub()
                server.Kill()
                copiati.ForEach(Sub(f) IO.File.Delete(f))
            End Sub
    End Sub

    ''' <summary>
    ''' Runs a test on a thread of its own, as the program's UI thread, with no SmartTuner settings:
    ''' each test starts with new default instances, and every form left open is closed after it.
    ''' </summary>
    Friend Sub Esegui(ByVal prova As Action)
        Prepara()
        Try
            DeleteSetting("SmartTuner")
        Catch ex As ArgumentException
        End Try
        Dim errore As Exception = Nothing
        Dim filo As New Threading.Thread(
            Sub()
                Try
                    erroreNelDialogo = Nothing
                    prova()
                    If erroreNelDialogo IsNot Nothing Then errore = erroreNelDialogo
                Catch ex As Exception
                    errore = ex
                Finally
                    For Each modulo As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        modulo.Dispose()
                    Next
                End Try
            End Sub)
        filo.SetApartmentState(Threading.ApartmentState.STA)
        filo.Start()
        filo.Join()
        If errore IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(errore).Throw()
    End Sub

    ''' <summary>
    ''' Saves the settings given as key, value pairs (section Impostazioni, or Preferiti for the
    ''' keys ElementoN and IndirizzoN), then starts the main window as the program does and waits
    ''' for its first page.
    ''' </summary>
    Friend Function Avvia(ByVal ParamArray impostazioni() As String) As Global.TorveLin.frmMain
        For i As Integer = 0 To impostazioni.Length - 1 Step 2
            SaveSetting("SmartTuner", If(impostazioni(i).StartsWith("Elemento") Or impostazioni(i).StartsWith("Indirizzo"), "Preferiti", "Impostazioni"), impostazioni(i), impostazioni(i + 1))
        Next
        Dim principale As Global.TorveLin.frmMain = Moduli.frmMain
        principale.Show()
        Attendi(Function() principale.WebBrowser1.Url IsNot Nothing AndAlso principale.WebBrowser1.Url.ToString <> "about:blank" AndAlso Not principale.WebBrowser1.IsBusy)
        Return principale
    End Function

    ''' <summary>
    ''' Pumps the UI thread's messages until the condition holds, for at most 15 seconds.
    ''' </summary>
    Friend Sub Attendi(ByVal condizione As Func(Of Boolean))
        Dim limite As Date = Now.AddSeconds(15)
        Do Until condizione()
            If Now > limite Then Throw New TimeoutException("condizione mai avverata")
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' Waits until the browser has finished loading an address ending with fine.
    ''' </summary>
    Friend Sub AttendiPagina(ByVal browser As System.Windows.Forms.WebBrowser, ByVal fine As String)
        Attendi(Function() browser.Url IsNot Nothing AndAlso browser.Url.ToString.EndsWith(fine) AndAlso browser.ReadyState = WebBrowserReadyState.Complete)
    End Sub

    ''' <summary>
    ''' Once a visible form that fits appears (a modal dialog, whose loop keeps the messages
    ''' going), does to it what the user would.
    ''' </summary>
    Friend Sub Quando(ByVal adatto As Func(Of Form, Boolean), ByVal azione As Action(Of Form))
        Dim orologio As New Timer With {.Interval = 50}
        AddHandler orologio.Tick,
            Sub()
                Dim modulo As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible AndAlso adatto(f))
                If modulo Is Nothing Then Exit Sub
                orologio.Dispose()
                Try
                    azione(modulo)
                Catch ex As Exception
                    ' Left to the modal loop, it would stop the test behind an error dialog.
                    erroreNelDialogo = ex
                    modulo.Close()
                End Try
            End Sub
        orologio.Start()
    End Sub

    Friend Sub Quando(Of T As Form)(ByVal azione As Action(Of T))
        Quando(Function(f) TypeOf f Is T, Sub(f) azione(CType(f, T)))
    End Sub

    ''' <summary>
    ''' Raises an event of a control as the user's action would, through its own On... method.
    ''' </summary>
    Friend Sub Solleva(ByVal oggetto As Object, ByVal metodo As String, ByVal argomento As EventArgs)
        Dim tipo As Type = oggetto.GetType()
        Do While tipo.GetMethod(metodo, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.DeclaredOnly) Is Nothing
            tipo = tipo.BaseType
        Loop
        tipo.GetMethod(metodo, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.DeclaredOnly).Invoke(oggetto, {argomento})
    End Sub

    ''' <summary>
    ''' Plays a station as the user does: its number in the "N°:" box, then "Vai".
    ''' </summary>
    Friend Sub Vai(ByVal principale As Global.TorveLin.frmMain, ByVal numero As String)
        principale.ToolStripTextBox1.Text = numero
        principale.ToolStripButton2.PerformClick()
        AttendiPagina(principale.WebBrowser1, "stazione=" & numero)
    End Sub

    ''' <summary>
    ''' How many requests the stand-in server has received for an address containing parte.
    ''' </summary>
    Friend Function Richieste(ByVal parte As String) As Integer
        SyncLock registro
            Return registro.Where(Function(r) r IsNot Nothing AndAlso r.Contains(parte)).Count
        End SyncLock
    End Function

End Module
