' Main window of the program, built around WebBrowser1 and keeping the rest of the window in step
' with it. On load it writes default registry values under the "SmartTuner" key with SaveSetting
' wherever none exist. It then builds the five favourite entries, picks a start page from
' ModalitaUltimaStazione, and shrinks the window for each bar it hides. Timer1_Tick then polls the
' browser to drive the progress bar, the titles, the clock labels and the back/forward controls.
' Navigated and FormClosed store the current URL as UltimaStazione so that mode 2 can reopen it,
' and DocumentCompleted updates the tray icon.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets Handles clauses in this class bind to these menu items' events.
    ''' </summary>
    Friend WithEvents VisualizzaTutteLeStazioniToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ScegliPerGenereToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ScegliPerGenereToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem32 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ScegliPerGenereToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem34 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AltreSelezioniToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Polls instead of reacting to browser events, so each tick rebuilds the progress, title and
    ''' navigation controls from the browser's current state and keeps nothing between ticks.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Maps the five ReadyState values to progress steps: Uninitialized 20, Loading 40, Loaded
        ' 60 and Interactive 80, while Complete resets the bar to 0 (for example, Loaded shows
        ' 60).
        If WebBrowser1.ReadyState = WebBrowserReadyState.Uninitialized Then
            ToolStripProgressBar1.Value = 20
        ElseIf WebBrowser1.ReadyState = WebBrowserReadyState.Loading Then
            ToolStripProgressBar1.Value = 40
        ElseIf WebBrowser1.ReadyState = WebBrowserReadyState.Loaded Then
            ToolStripProgressBar1.Value = 60
        ElseIf WebBrowser1.ReadyState = WebBrowserReadyState.Interactive Then
            ToolStripProgressBar1.Value = 80
        ElseIf WebBrowser1.ReadyState = WebBrowserReadyState.Complete Then
            ToolStripProgressBar1.Value = 0
        End If
        ' Relies on the enum order: every state before Complete compares lower, so any unfinished
        ' load shows the bar and replaces both the window title and the tray text with the fixed
        ' loading string.
        If WebBrowser1.ReadyState < WebBrowserReadyState.Complete Then
            ToolStripProgressBar1.Visible = True
            Me.Text = "Caricamento in corso - SmartTuner"
            NotifyIcon1.Text = "Caricamento in corso - SmartTuner"
        End If
        ' Only Complete restores a real window title. The tray text is not restored here;
        ' DocumentCompleted sets it.
        If WebBrowser1.ReadyState = WebBrowserReadyState.Complete Then
            ToolStripProgressBar1.Visible = False
            Me.Text = WebBrowser1.DocumentTitle & " - SmartTuner"
        End If
        ' The clock and date labels refresh only on ticks, so their resolution follows Timer1's
        ' interval.
        ToolStripStatusOrario.Text = My.Computer.Clock.LocalTime.ToLongTimeString()
        ToolStripStatusData.Text = My.Computer.Clock.LocalTime.ToLongDateString()
        NotifyIcon1.BalloonTipText = My.Computer.Clock.LocalTime.ToLongDateString()
        ' The toolbar button and both menu items move together, so a new back control must be
        ' added to both branches.
        If WebBrowser1.CanGoBack Then
            ToolStripIndietro.Enabled = True
            IndietroToolStripMenuItem.Enabled = True
            IndietroToolStripMenuItem1.Enabled = True
        Else
            ToolStripIndietro.Enabled = False
            IndietroToolStripMenuItem.Enabled = False
            IndietroToolStripMenuItem1.Enabled = False
        End If
        ' Same lockstep as the back controls, driven by CanGoForward.
        If WebBrowser1.CanGoForward Then
            ToolStripAvanti.Enabled = True
            AvantiToolStripMenuItem.Enabled = True
            AvantiToolStripMenuItem1.Enabled = True
        Else
            ToolStripAvanti.Enabled = False
            AvantiToolStripMenuItem.Enabled = False
            AvantiToolStripMenuItem1.Enabled = False
        End If
        ' Runs last in each tick, so any balloon text set elsewhere is replaced by the page title
        ' at the next tick.
        NotifyIcon1.BalloonTipText = WebBrowser1.DocumentTitle & " - SmartTuner"
    End Sub

    ''' <summary>
    ''' Stores every URL the browser reaches, including about:blank, which frmMain_Load swaps for
    ''' IndirizzoIniziale before reopening it in mode 2.
    ''' </summary>
    Private Sub webBrowser1_Navigated(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles WebBrowser1.Navigated
        SaveSetting("SmartTuner", "Impostazioni", "UltimaStazione", WebBrowser1.Url.ToString)

    End Sub

    Private Sub InformazioniSuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmAbout.ShowDialog()
    End Sub

    ''' <summary>
    ''' The button is enabled only when CanGoBack held at the last timer tick, so a click normally
    ''' arrives with history available.
    ''' </summary>
    Private Sub ToolStripIndietro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripIndietro.Click
        WebBrowser1.GoBack()
    End Sub

    Private Sub ToolStripAvanti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripAvanti.Click
        WebBrowser1.GoForward()
    End Sub

    Private Sub ToolStripAggiorna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripAggiorna.Click
        WebBrowser1.Refresh()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ContextMenuStrip1_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening

    End Sub

    Private Sub ImpostazioniToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImpostazioniToolStripMenuItem1.Click
        ' Modal; settings changed there are read again by the Home handlers on their next click,
        ' but the load-time layout is applied only in frmMain_Load.
        frmImpostazioni.ShowDialog()
    End Sub

    ''' <summary>
    ''' Toggles between the tray and the desktop. After showing, a minimized window is brought back
    ''' to Normal so it does not reappear only as a taskbar button.
    ''' </summary>
    Private Sub NotifyIcon1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick
        If Me.Visible = True Then
            Hide()
        Else
            Show()
        End If
        If Me.WindowState = FormWindowState.Minimized Then
            Me.WindowState = FormWindowState.Normal
        End If
    End Sub

    Private Sub frmMain_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)
    End Sub

    ''' <summary>
    ''' Order matters here: the first-run dialog and the defaults must be written before the later
    ''' reads compare their values with numbers.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A missing ModalitaUltimaStazione counts as a first run. In VB a string equals Nothing
        ' when it is empty too, so an empty stored value also triggers frmFirstStart.
        ' UltimaStazione is then set to IndirizzoIniziale so that mode 2 has a target.
        If GetSetting("SmartTuner", "Impostazioni", "ModalitaUltimaStazione", Nothing) = Nothing Then
            frmFirstStart.ShowDialog()
            SaveSetting("SmartTuner", "Impostazioni", "UltimaStazione", IndirizzoIniziale)
        End If
        ' Each of the five ElementoN/IndirizzoN pairs is created with "0", the value the menu code
        ' below treats as an empty slot.
        If GetSetting("SmartTuner", "Preferiti", "Elemento1", Nothing) = Nothing Then
            SaveSetting("SmartTuner", "Preferiti", "Elemento1", "0")
        End If
        If GetSetting("SmartTuner", "Preferiti", "Indirizzo1", Nothing) = Nothing Then
            SaveSetting("SmartTuner", "Preferiti", "Indirizzo1", "0")
        End If
        If GetSetting("SmartTuner", "Preferiti", "Elemento2", Nothing) = Nothing Then
            SaveSetting("SmartTuner", "Preferiti", "Elemento2", "0")
        End If
        If GetSetting("SmartTuner", "Preferiti", "Indirizzo2", Nothing) = Nothing Then
            SaveSetting("SmartTuner", "Preferiti", "Indirizzo2", "0")
        End If
        If GetSetting("SmartTuner", "Preferiti", "Elemento3", Nothing) = Nothing Then
            SaveSetting("SmartTuner", "Preferiti", "Elemento3", "0")
        End If
        If GetSetting("SmartTuner", "Preferiti", "Indirizzo3", Nothing) = Nothing Then
            SaveSetting("SmartTuner", "Preferiti", "Indirizzo3", "0")
        End If
        If GetSetting("SmartTuner", "Preferiti", "Elemento4", Nothing) = Nothing Then
            SaveSetting("SmartTuner", "Preferiti", "Elemento4", "0")
        End If
        If GetSetting("SmartTuner", "Preferiti", "Indirizzo4", Nothing) = Nothing Then
            SaveSetting("SmartTuner", "Preferiti", "Indirizzo4", "0")
        End If
        If GetSetting("SmartTuner", "Preferiti", "Elemento5", Nothing) = Nothing Then
            SaveSetting("SmartTuner", "Preferiti", "Elemento5", "0")
        End If
        If GetSetting("SmartTuner", "Preferiti", "Indirizzo5", Nothing) = Nothing Then
            SaveSetting("SmartTuner", "Preferiti", "Indirizzo5", "0")
        End If
        ' For slot 1, "0" hides both its menu item and the twin ToolStripMenuItem27. Otherwise
        ' both take the stored text as their caption, and the else branch leaves Visible as it
        ' was.
        If GetSetting("SmartTuner", "Preferiti", "Elemento1", "") = "0" Then
            Elemento1ToolStripMenuItem.Enabled = False
            Elemento1ToolStripMenuItem.Visible = False
            ToolStripMenuItem27.Enabled = False
            ToolStripMenuItem27.Visible = False
        Else
            Elemento1ToolStripMenuItem.Enabled = True
            Elemento1ToolStripMenuItem.Text = GetSetting("SmartTuner", "Preferiti", "Elemento1", "")
            ToolStripMenuItem27.Enabled = True
            ToolStripMenuItem27.Text = GetSetting("SmartTuner", "Preferiti", "Elemento1", "")
        End If
        If GetSetting("SmartTuner", "Preferiti", "Elemento2", "") = "0" Then
            Elemento2ToolStripMenuItem.Enabled = False
            Elemento2ToolStripMenuItem.Visible = False
            ToolStripMenuItem28.Enabled = False
            ToolStripMenuItem28.Visible = False
        Else
            Elemento2ToolStripMenuItem.Enabled = True
            Elemento2ToolStripMenuItem.Text = GetSetting("SmartTuner", "Preferiti", "Elemento2", "")
            ToolStripMenuItem28.Enabled = True
            ToolStripMenuItem28.Text = GetSetting("SmartTuner", "Preferiti", "Elemento2", "")
        End If
        If GetSetting("SmartTuner", "Preferiti", "Elemento3", "") = "0" Then
            Elemento3ToolStripMenuItem.Enabled = False
            Elemento3ToolStripMenuItem.Visible = False
            ToolStripMenuItem29.Enabled = False
            ToolStripMenuItem29.Visible = False
        Else
            Elemento3ToolStripMenuItem.Enabled = True
            Elemento3ToolStripMenuItem.Text = GetSetting("SmartTuner", "Preferiti", "Elemento3", "")
            ToolStripMenuItem29.Enabled = True
            ToolStripMenuItem29.Text = GetSetting("SmartTuner", "Preferiti", "Elemento3", "")
        End If
        If GetSetting("SmartTuner", "Preferiti", "Elemento4", "") = "0" Then
            Elemento4ToolStripMenuItem.Enabled = False
            Elemento4ToolStripMenuItem.Visible = False
            ToolStripMenuItem30.Enabled = False
            ToolStripMenuItem30.Visible = False
        Else
            Elemento4ToolStripMenuItem.Enabled = True
            Elemento4ToolStripMenuItem.Text = GetSetting("SmartTuner", "Preferiti", "Elemento4", "")
            ToolStripMenuItem30.Enabled = True
            ToolStripMenuItem30.Text = GetSetting("SmartTuner", "Preferiti", "Elemento4", "")
        End If
        If GetSetting("SmartTuner", "Preferiti", "Elemento5", "") = "0" Then
            Elemento5ToolStripMenuItem.Enabled = False
            Elemento5ToolStripMenuItem.Visible = False
            ToolStripMenuItem31.Enabled = False
            ToolStripMenuItem31.Visible = False
        Else
            Elemento5ToolStripMenuItem.Enabled = True
            Elemento5ToolStripMenuItem.Text = GetSetting("SmartTuner", "Preferiti", "Elemento5", "")
            ToolStripMenuItem31.Enabled = True
            ToolStripMenuItem31.Text = GetSetting("SmartTuner", "Preferiti", "Elemento5", "")
        End If
        ' ToolStripMenuItem22 and ToolStripMenuItem26 show only when all five slots are "0";
        ' setting any single favourite hides them. And does not short-circuit, so all five
        ' registry reads always happen.
        If GetSetting("SmartTuner", "Preferiti", "Elemento1", "") = "0" And GetSetting("SmartTuner", "Preferiti", "Elemento2", "") = "0" And GetSetting("SmartTuner", "Preferiti", "Elemento3", "") = "0" And GetSetting("SmartTuner", "Preferiti", "Elemento4", "") = "0" And GetSetting("SmartTuner", "Preferiti", "Elemento5", "") = "0" Then
            ToolStripMenuItem22.Visible = True
            ToolStripMenuItem26.Visible = True
        Else
            ToolStripMenuItem22.Visible = False
            ToolStripMenuItem26.Visible = False
        End If
        ' Default display values: Barra2 starts at "1" and the other bars, the menu and the
        ' balloon start at "0".
        If GetSetting("SmartTuner", "Impostazioni", "Minimized", Nothing) = Nothing Then
            SaveSetting("SmartTuner", "Impostazioni", "Minimized", "0")
        End If
        If GetSetting("SmartTuner", "Impostazioni", "Barra1", Nothing) = Nothing Then
            SaveSetting("SmartTuner", "Impostazioni", "Barra1", "0")
        End If
        If GetSetting("SmartTuner", "Impostazioni", "Barra2", Nothing) = Nothing Then
            SaveSetting("SmartTuner", "Impostazioni", "Barra2", "1")
        End If
        If GetSetting("SmartTuner", "Impostazioni", "StatusBar", Nothing) = Nothing Then
            SaveSetting("SmartTuner", "Impostazioni", "StatusBar", "0")
        End If
        If GetSetting("SmartTuner", "Impostazioni", "Menu", Nothing) = Nothing Then
            SaveSetting("SmartTuner", "Impostazioni", "Menu", "0")
        End If
        If GetSetting("SmartTuner", "Impostazioni", "Ballon", Nothing) = Nothing Then
            SaveSetting("SmartTuner", "Impostazioni", "Ballon", "0")
        End If
        ' The stored string is compared with the integer 1, so VB converts it to a number and "1"
        ' matches, while a non-numeric value would throw. Here light is only ever set, never
        ' cleared, so otherwise it keeps its initial value.
        If GetSetting("SmartTuner", "Impostazioni", "Connessione", "0") = 1 Then
            light = "&light=1"
        End If
        ' Mode 1 opens IndirizzoIniziale with the light suffix. Mode 2 reopens the stored URL
        ' without it. Mode 3 appends "stazione=" and StazioneIniziale; for example, "5" with
        ' Connessione 1 yields IndirizzoIniziale & "stazione=5&light=1".
        If GetSetting("SmartTuner", "Impostazioni", "ModalitaUltimaStazione", "") = 1 Then
            WebBrowser1.Navigate(IndirizzoIniziale & light)
        End If
        If GetSetting("SmartTuner", "Impostazioni", "ModalitaUltimaStazione", "") = 2 Then
            ' The replacement is saved before the next line reads the value back, so the Navigate
            ' call already uses IndirizzoIniziale.
            If GetSetting("SmartTuner", "Impostazioni", "UltimaStazione", "") = "about:blank" Then
                SaveSetting("SmartTuner", "Impostazioni", "UltimaStazione", IndirizzoIniziale)
            End If
            WebBrowser1.Navigate(GetSetting("SmartTuner", "Impostazioni", "UltimaStazione", ""))
        End If
        If GetSetting("SmartTuner", "Impostazioni", "ModalitaUltimaStazione", "") = 3 Then
            WebBrowser1.Navigate(IndirizzoIniziale & "stazione=" & GetSetting("SmartTuner", "Impostazioni", "StazioneIniziale", "") & light)
        End If
        ' Shown without waiting, after navigation has already started, so the page loads behind
        ' the splash screen.
        SplashScreen1.Show()

        ' Each hidden bar takes its height off the current window size: status bar 22, each
        ' toolbar 25, menu 24. With all four hidden, the window loses 96 pixels.
        If GetSetting("SmartTuner", "Impostazioni", "StatusBar", "") = 1 Then
            StatusStrip1.Show()
            BarraDiStatoToolStripMenuItem.Checked = True
        Else
            StatusStrip1.Hide()
            BarraDiStatoToolStripMenuItem.Checked = False
            Me.Size = New Size(Me.Size.Width, Me.Size.Height - 22)
        End If
        If GetSetting("SmartTuner", "Impostazioni", "Barra1", "") = 1 Then
            ToolStrip1.Show()
            BarraDegliStrumentiToolStripMenuItem.Checked = True
        Else
            ToolStrip1.Hide()
            BarraDegliStrumentiToolStripMenuItem.Checked = False
            Me.Size = New Size(Me.Size.Width, Me.Size.Height - 25)
        End If
        If GetSetting("SmartTuner", "Impostazioni", "Barra2", "") = 1 Then
            ToolStrip2.Show()
            StazioniToolStripMenuItem.Checked = True
        Else
            ToolStrip2.Hide()
            StazioniToolStripMenuItem.Checked = False
            Me.Size = New Size(Me.Size.Width, Me.Size.Height - 25)
        End If
        If GetSetting("SmartTuner", "Impostazioni", "Menu", "") = 1 Then
            MenuStrip1.Show()
            VisualizzaMenùClassiciToolStripMenuItem.Checked = True
        Else
            MenuStrip1.Hide()
            VisualizzaMenùClassiciToolStripMenuItem.Checked = False
            Me.Size = New Size(Me.Size.Width, Me.Size.Height - 24)
        End If

    End Sub

    ''' <summary>
    ''' The URL is saved and the tray icon hidden only when the browser is idle. If a load is still
    ''' in progress, UltimaStazione keeps the value last written by Navigated.
    ''' </summary>
    Private Sub frmMain_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        If WebBrowser1.IsBusy = False Then
            SaveSetting("SmartTuner", "Impostazioni", "UltimaStazione", WebBrowser1.Url.ToString)
            NotifyIcon1.Visible = False
        End If
    End Sub


    Private Sub ToolStripStatusLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Unlike load, this reads Connessione again on each click and clears light when it is off. In
    ''' mode 2 it goes to UltimaStazione, which Navigated keeps updated, so it returns to the most
    ''' recently reached URL.
    ''' </summary>
    Private Sub ToolStripHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripHome.Click
        If GetSetting("SmartTuner", "Impostazioni", "Connessione", "0") = 1 Then
            light = "&light=1"
        Else
            light = ""
        End If
        If GetSetting("SmartTuner", "Impostazioni", "ModalitaUltimaStazione", "") = 1 Then
            WebBrowser1.Navigate(IndirizzoIniziale & light)
        End If
        If GetSetting("SmartTuner", "Impostazioni", "ModalitaUltimaStazione", "") = 2 Then
            WebBrowser1.Navigate(GetSetting("SmartTuner", "Impostazioni", "UltimaStazione", ""))
        End If
        If GetSetting("SmartTuner", "Impostazioni", "ModalitaUltimaStazione", "") = 3 Then
            WebBrowser1.Navigate(IndirizzoIniziale & "stazione=" & GetSetting("SmartTuner", "Impostazioni", "StazioneIniziale", "") & light)
        End If
    End Sub

    ''' <summary>
    ''' Duplicates ToolStripHome_Click line for line, so changes to the start-page rules must be
    ''' made in both.
    ''' </summary>
    Private Sub HomeToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HomeToolStripMenuItem1.Click
        If GetSetting("SmartTuner", "Impostazioni", "Connessione", "0") = 1 Then
            light = "&light=1"
        Else
            light = ""
        End If
        If GetSetting("SmartTuner", "Impostazioni", "ModalitaUltimaStazione", "") = 1 Then
            WebBrowser1.Navigate(IndirizzoIniziale & light)
        End If
        If GetSetting("SmartTuner", "Impostazioni", "ModalitaUltimaStazione", "") = 2 Then
            WebBrowser1.Navigate(GetSetting("SmartTuner", "Impostazioni", "UltimaStazione", ""))
        End If
        If GetSetting("SmartTuner", "Impostazioni", "ModalitaUltimaStazione", "") = 3 Then
            WebBrowser1.Navigate(IndirizzoIniziale & "stazione=" & GetSetting("SmartTuner", "Impostazioni", "StazioneIniziale", "") & light)
        End If
    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)

    End Sub

    Private Sub GuidaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripProgressBar1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Runs after each completed document, including the one it starts itself.
    ''' </summary>
    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ' If the completed URL names shdoclc.dll or iedll.dll, loads avviso1.htm from the program
        ' folder and beeps. That page's URL contains neither name, so the redirect does not
        ' repeat.
        If WebBrowser1.Document.Url.OriginalString.Contains("shdoclc.dll") Or WebBrowser1.Document.Url.OriginalString.Contains("iedll.dll") Then
            WebBrowser1.Navigate(System.IO.Path.Combine(System.Windows.Forms.Application.StartupPath, "avviso1.htm"))
            Beep()
        End If

        ' With Ballon set to 1, the text changes only for a non-empty title; otherwise the balloon
        ' shows whatever Timer1_Tick last wrote.
        If GetSetting("SmartTuner", "Impostazioni", "Ballon", "") = 1 Then
            If WebBrowser1.DocumentTitle <> "" Then
                NotifyIcon1.BalloonTipText = "Stai ascoltando:" & WebBrowser1.DocumentTitle
            End If
            NotifyIcon1.BalloonTipTitle = "SmartTuner"
            ' The system applies its own minimum display time, so the 5 ms timeout does not make
            ' the balloon vanish at once.
            NotifyIcon1.ShowBalloonTip(5)
        End If
        ' The icon's text holds at most 63 characters, so the title is cut to 50.
        NotifyIcon1.Text = Strings.Left(WebBrowser1.DocumentTitle, 50) & " - SmartTuner"
    End Sub

    ''' <summary>
    ''' This is the handler bound to the About menu item; it opens the dialog modally on the default
    ''' instance.
    ''' </summary>
    Private Sub InformazioniSuToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InformazioniSuToolStripMenuItem.Click
        frmAbout.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same reload as the toolbar refresh button, offered from the menu.
    ''' </summary>
    Private Sub AggiornaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AggiornaToolStripMenuItem.Click
        WebBrowser1.Refresh()
    End Sub

    Private Sub BarraDegliStrumentiToolStripMenuItem_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

End Class
