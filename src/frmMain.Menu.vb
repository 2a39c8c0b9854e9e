' Drives the main window's menus, toolbars and tray menu. Each handler shows or hides the window,
' opens a modal dialog, or points the embedded WebBrowser1 at a station page. Station URLs are
' built from IndirizzoIniziale plus a query string, with the light suffix added when the
' Connessione setting under SmartTuner/Impostazioni is 1. The view toggles show or hide a strip,
' flip its check mark, grow or shrink the form by that strip's height, and save "0" or "1" under
' SmartTuner/Impostazioni. Dialogs such as frmSceltaStazione are default instances whose fields
' are set before ShowDialog blocks.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Query suffix shared by the navigation handlers, either "&amp;light=1" or empty. The home and
    ''' search handlers recompute it from Connessione, but the favourite handlers only read it, so
    ''' they get whatever the last of those left. Before any of them has run it is Nothing, which
    ''' &amp; joins as an empty string.
    ''' </summary>
    Dim light As String
    ''' <summary>
    ''' Base URL ending in "?", so callers append "stazione=..." directly. With no station, the
    ''' light suffix follows the "?" straight away, giving "?&amp;light=1".
    ''' </summary>
    Dim IndirizzoIniziale As String = "http://www.tuner-help.example/radio/?"

    ''' <summary>
    ''' Only hides the window and leaves NotifyIcon1's visibility as it is, unlike frmMain_Resize,
    ''' which also sets the icon visible.
    ''' </summary>
    Private Sub RiduciNellareaDiNotificaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RiduciNellareaDiNotificaToolStripMenuItem.Click
        Me.Hide()
    End Sub

    Private Sub ProprietàToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        WebBrowser1.FindForm()
    End Sub

    ''' <summary>
    ''' Application.Exit closes every open form of the application, not just this one, unlike
    ''' EsciDaSmartTunerToolStripMenuItem_Click, which only closes this form.
    ''' </summary>
    Private Sub ToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem13.Click
        System.Windows.Forms.Application.Exit()
    End Sub

    ''' <summary>
    ''' Areadinotifica_Opening shows this item only while the window is hidden, so it acts as the
    ''' counterpart of NascondiFinestraToolStripMenuItem.
    ''' </summary>
    Private Sub MostraFinestraToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MostraFinestraToolStripMenuItem.Click
        Me.Show()
    End Sub

    Private Sub NascondiFinestraToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NascondiFinestraToolStripMenuItem.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Show is modeless, so the help page opens in the separate WebBrowser form, whose own
    ''' WebBrowser1 control is used, while the main window and its current station page stay usable.
    ''' </summary>
    Private Sub RequisitiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RequisitiToolStripMenuItem.Click
        WebBrowser.Show()
        WebBrowser.WebBrowser1.Navigate("http://www.tuner-help.example/st/help/requisiti.htm")
    End Sub

    Private Sub VaiAlSitoDiMilaZoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VaiAlSitoDiMilaZoToolStripMenuItem.Click
        ' Process.Start with a URL opens it in the system's default browser instead of the
        ' embedded WebBrowser1.
        System.Diagnostics.Process.Start("http://www.tuner-help.example/radio")
    End Sub

    ''' <summary>
    ''' Home navigation. ModalitaUltimaStazione picks the page: 1 opens the bare start page, 2
    ''' reopens the stored UltimaStazione URL as is, with no light suffix, and 3 opens the
    ''' configured StazioneIniziale. For example, mode 3 with StazioneIniziale "abc" and Connessione
    ''' 1 gives base &amp; "stazione=abc&amp;light=1".
    ''' </summary>
    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        ' The registry string is compared with the number 1 under Visual Basic's loose conversion,
        ' so "1" matches and "0" does not.
        If GetSetting("SmartTuner", "Impostazioni", "Connessione", "0") = 1 Then
            light = "&light=1"
        Else : light = ""
        End If
        ' The three checks test the same setting for different values, so at most one navigation
        ' happens. Any value other than 1, 2 or 3 leaves the current page untouched.
        If GetSetting("SmartTuner", "Impostazioni", "ModalitaUltimaStazione", "") = 1 Then WebBrowser1.Navigate(IndirizzoIniziale & light)
        If GetSetting("SmartTuner", "Impostazioni", "ModalitaUltimaStazione", "") = 2 Then WebBrowser1.Navigate(GetSetting("SmartTuner", "Impostazioni", "UltimaStazione", ""))
        If GetSetting("SmartTuner", "Impostazioni", "ModalitaUltimaStazione", "") = 3 Then WebBrowser1.Navigate(IndirizzoIniziale & "stazione=" & GetSetting("SmartTuner", "Impostazioni", "StazioneIniziale", "") & light)
    End Sub

    Private Sub ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmImpostazioni.ShowDialog()
    End Sub

    Private Sub ToolStripButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Reloads whatever page WebBrowser1 is showing. AggiornaToolStripMenuItem1_Click_1 is wired to
    ''' the same Click event, and its empty body adds nothing.
    ''' </summary>
    Private Sub AggiornaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AggiornaToolStripMenuItem1.Click
        Me.WebBrowser1.Refresh()
    End Sub

    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        ' tipo is set on the default instance before ShowDialog, which blocks until the dialog
        ' closes. Here only tipo is set; genere was cleared when the chooser last closed.
        frmSceltaStazione.tipo.Text = 1
        frmSceltaStazione.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Stazione.ShowDialog()
    End Sub

    ''' <summary>
    ''' The check mark mirrors whether MenuStrip1 is visible, so its current state picks the branch.
    ''' Hiding the menu on a 600-pixel-high form leaves it 576 high, and showing it again restores
    ''' 600.
    ''' </summary>
    Private Sub VisualizzaMenùClassiciToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles VisualizzaMenùClassiciToolStripMenuItem.Click
        If VisualizzaMenùClassiciToolStripMenuItem.Checked = True Then
            MenuStrip1.Hide()
            VisualizzaMenùClassiciToolStripMenuItem.Checked = False
            ' Shrinks the form by the 24 pixels taken from the layout, so the area below keeps its
            ' size. The matching +24 in the other branch returns repeated toggles to the same
            ' height.
            Me.Size = New Size(Me.Size.Width, Me.Size.Height - 24)
            ' Saved as the string "0" or "1" under the Menu value, matching what
            ' NascondiMenuClassiciToolStripMenuItem_Click writes.
            SaveSetting("SmartTuner", "Impostazioni", "Menu", "0")
        Else
            MenuStrip1.Show()
            VisualizzaMenùClassiciToolStripMenuItem.Checked = True
            Me.Size = New Size(Me.Size.Width, Me.Size.Height + 24)
            SaveSetting("SmartTuner", "Impostazioni", "Menu", "1")
        End If
    End Sub

    ''' <summary>
    ''' Same toggle pattern as the menu strip, using 22 pixels for StatusStrip1 and the StatusBar
    ''' setting.
    ''' </summary>
    Private Sub BarraDiStatoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BarraDiStatoToolStripMenuItem.Click
        If BarraDiStatoToolStripMenuItem.Checked = True Then
            StatusStrip1.Hide()
            BarraDiStatoToolStripMenuItem.Checked = False
            Me.Size = New Size(Me.Size.Width, Me.Size.Height - 22)
            SaveSetting("SmartTuner", "Impostazioni", "StatusBar", "0")
        Else
            StatusStrip1.Show()
            BarraDiStatoToolStripMenuItem.Checked = True
            Me.Size = New Size(Me.Size.Width, Me.Size.Height + 22)
            SaveSetting("SmartTuner", "Impostazioni", "StatusBar", "1")
        End If
    End Sub

    ''' <summary>
    ''' Same toggle for the main toolbar ToolStrip1, using 25 pixels and the Barra1 setting.
    ''' </summary>
    Private Sub BarraDegliStrumentiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BarraDegliStrumentiToolStripMenuItem.Click
        If BarraDegliStrumentiToolStripMenuItem.Checked = True Then
            ToolStrip1.Hide()
            BarraDegliStrumentiToolStripMenuItem.Checked = False
            Me.Size = New Size(Me.Size.Width, Me.Size.Height - 25)
            SaveSetting("SmartTuner", "Impostazioni", "Barra1", "0")
        Else
            ToolStrip1.Show()
            BarraDegliStrumentiToolStripMenuItem.Checked = True
            Me.Size = New Size(Me.Size.Width, Me.Size.Height + 25)
            SaveSetting("SmartTuner", "Impostazioni", "Barra1", "1")
        End If
    End Sub

    ''' <summary>
    ''' Same toggle for ToolStrip2, using 25 pixels and the Barra2 setting. The add and subtract
    ''' amounts must stay equal, or each round trip drifts the form's height.
    ''' </summary>
    Private Sub StazioniToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StazioniToolStripMenuItem.Click
        If StazioniToolStripMenuItem.Checked = True Then
            ToolStrip2.Hide()
            StazioniToolStripMenuItem.Checked = False
            Me.Size = New Size(Me.Size.Width, Me.Size.Height - 25)
            SaveSetting("SmartTuner", "Impostazioni", "Barra2", "0")
        Else
            ToolStrip2.Show()
            StazioniToolStripMenuItem.Checked = True
            Me.Size = New Size(Me.Size.Width, Me.Size.Height + 25)
            SaveSetting("SmartTuner", "Impostazioni", "Barra2", "1")
        End If
    End Sub

    ''' <summary>
    ''' The menu item and the ToolStripImpostazioni button both open the settings dialog modally, so
    ''' the main window is blocked until it closes.
    ''' </summary>
    Private Sub ImpostazioniToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImpostazioniToolStripMenuItem.Click
        frmImpostazioni.ShowDialog()
    End Sub

    ''' <summary>
    ''' ToolStripImpostazioni_Click_1 is also wired to this button, and its empty body adds nothing.
    ''' </summary>
    Private Sub ToolStripImpostazioni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripImpostazioni.Click
        frmImpostazioni.ShowDialog()
    End Sub

    ''' <summary>
    ''' Repeats the hide branch of the menu toggle without reading the check mark: it hides the
    ''' strip, clears the check mark, takes 24 pixels off the height and saves Menu as "0".
    ''' </summary>
    Private Sub NascondiMenuClassiciToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NascondiMenuClassiciToolStripMenuItem.Click
        MenuStrip1.Hide()
        VisualizzaMenùClassiciToolStripMenuItem.Checked = False
        Me.Size = New Size(Me.Size.Width, Me.Size.Height - 24)
        SaveSetting("SmartTuner", "Impostazioni", "Menu", "0")
    End Sub

    ''' <summary>
    ''' Search: the station text typed in ToolStripTextBox1 is inserted as is after "stazione=".
    ''' With "xyz" typed and Connessione 0, the URL is the base plus "stazione=xyz".
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' Recomputes light here, so a later favourite click picks up the current Connessione
        ' value.
        If GetSetting("SmartTuner", "Impostazioni", "Connessione", "0") = 1 Then
            light = "&light=1"
        Else : light = ""
        End If
        WebBrowser1.Navigate(IndirizzoIniziale & "stazione=" & Me.ToolStripTextBox1.Text & light)
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmSceltaStazione.tipo.Text = 1
        frmSceltaStazione.ShowDialog()
    End Sub

    ''' <summary>
    ''' The browser history lives in WebBrowser1, so this and IndietroToolStripMenuItem_Click move
    ''' through the same back list.
    ''' </summary>
    Private Sub IndietroToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IndietroToolStripMenuItem1.Click
        WebBrowser1.GoBack()
    End Sub

    Private Sub AvantiToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AvantiToolStripMenuItem1.Click
        WebBrowser1.GoForward()
    End Sub

    Private Sub VaiAllaStazioneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VaiAllaStazioneToolStripMenuItem.Click
        Stazione.ShowDialog()
    End Sub

    ''' <summary>
    ''' The tray menu is disabled for the chooser's lifetime. Because ShowDialog blocks, the
    ''' re-enable runs only after the chooser closes.
    ''' </summary>
    Private Sub ListaStazioni1ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListaStazioni1ToolStripMenuItem1.Click
        Areadinotifica.Enabled = False
        frmSceltaStazione.tipo.Text = 1
        frmSceltaStazione.ShowDialog()
        Areadinotifica.Enabled = True
    End Sub

    ''' <summary>
    ''' Application.Restart shuts the application down and starts a new instance, so window and
    ''' strip states come back from whatever the startup code reads.
    ''' </summary>
    Private Sub RiavviaSmartTunerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RiavviaSmartTunerToolStripMenuItem.Click
        System.Windows.Forms.Application.Restart()
    End Sub

    ''' <summary>
    ''' Same three-way choice of start page as ToolStripMenuItem11_Click. Both copies need the same
    ''' changes to stay in step.
    ''' </summary>
    Private Sub HomeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HomeToolStripMenuItem.Click
        If GetSetting("SmartTuner", "Impostazioni", "Connessione", "0") = 1 Then
            light = "&light=1"
        Else : light = ""
        End If
        If GetSetting("SmartTuner", "Impostazioni", "ModalitaUltimaStazione", "") = 1 Then WebBrowser1.Navigate(IndirizzoIniziale & light)
        If GetSetting("SmartTuner", "Impostazioni", "ModalitaUltimaStazione", "") = 2 Then WebBrowser1.Navigate(GetSetting("SmartTuner", "Impostazioni", "UltimaStazione", ""))
        If GetSetting("SmartTuner", "Impostazioni", "ModalitaUltimaStazione", "") = 3 Then WebBrowser1.Navigate(IndirizzoIniziale & "stazione=" & GetSetting("SmartTuner", "Impostazioni", "StazioneIniziale", "") & light)
    End Sub

    Private Sub EsciToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EsciToolStripMenuItem.Click
        System.Windows.Forms.Application.Exit()
    End Sub

    ''' <summary>
    ''' Toolbar route to the same hide-only behaviour as the tray's hide item.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Me.Hide()
    End Sub

    Private Sub ToolStripTextBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripTextBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Closes only this form through Me.Close, where the other exit items call Application.Exit.
    ''' </summary>
    Private Sub EsciDaSmartTunerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EsciDaSmartTunerToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Two menu items share this handler. Only tipo is set, so genere keeps whatever value the
    ''' chooser last left.
    ''' </summary>
    Private Sub ListaStazioniToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListaStazioniToolStripMenuItem.Click, VisualizzaTutteLeStazioniToolStripMenuItem.Click
        frmSceltaStazione.tipo.Text = 1
        frmSceltaStazione.ShowDialog()
    End Sub

    Private Sub AggiornaToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub AggiornaToolStripMenuItem1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AggiornaToolStripMenuItem1.Click

    End Sub

    Private Sub ToolStripImpostazioni_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripImpostazioni.Click

    End Sub

    ''' <summary>
    ''' Runs each time the tray menu is about to open, so exactly one of Mostra/Nascondi is offered.
    ''' A visible window offers only hide, and a hidden or minimised-to-tray window offers only
    ''' show.
    ''' </summary>
    Private Sub Areadinotifica_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Areadinotifica.Opening
        If Me.Visible = True Then
            Me.MostraFinestraToolStripMenuItem.Visible = False
            Me.NascondiFinestraToolStripMenuItem.Visible = True
        Else
            Me.MostraFinestraToolStripMenuItem.Visible = True
            Me.NascondiFinestraToolStripMenuItem.Visible = False
        End If
    End Sub

    Private Sub NascondiMenuClassiciToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NascondiMenuClassiciToolStripMenuItem.Click
    End Sub

    ''' <summary>
    ''' Opens the same station dialog as VaiAllaStazioneToolStripMenuItem_Click, modally.
    ''' </summary>
    Private Sub VaiA1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VaiA1ToolStripMenuItem.Click
        Stazione.ShowDialog()
    End Sub

    Private Sub StatusStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles StatusStrip1.ItemClicked

    End Sub

    Private Sub IndietroToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IndietroToolStripMenuItem.Click
        WebBrowser1.GoBack()
    End Sub

    Private Sub AvantiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AvantiToolStripMenuItem.Click
        WebBrowser1.GoForward()
    End Sub

    ''' <summary>
    ''' A menu item and ToolStripMenuItem25 share this handler, both opening the favourites
    ''' organiser modally.
    ''' </summary>
    Private Sub OrganizzaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrganizzaToolStripMenuItem.Click, ToolStripMenuItem25.Click
        frmPreferiti.ShowDialog()
    End Sub

    ''' <summary>
    ''' Favourite slots 1 to 5 each read Preferiti/IndirizzoN and append it after "stazione=". light
    ''' is not recomputed here, so it holds the last value set by home or search. An empty slot
    ''' navigates to the base URL with an empty station.
    ''' </summary>
    Private Sub Elemento1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Elemento1ToolStripMenuItem.Click, ToolStripMenuItem27.Click
        WebBrowser1.Navigate(IndirizzoIniziale & "stazione=" & GetSetting("SmartTuner", "Preferiti", "Indirizzo1", "") & light)
    End Sub

    ''' <summary>
    ''' Slot 2 follows the same pattern. Each Elemento item is paired with a ToolStripMenuItem
    ''' number from 27 to 31, so the two entry points reach the same slot.
    ''' </summary>
    Private Sub Elemento2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Elemento2ToolStripMenuItem.Click, ToolStripMenuItem28.Click
        WebBrowser1.Navigate(IndirizzoIniziale & "stazione=" & GetSetting("SmartTuner", "Preferiti", "Indirizzo2", "") & light)
    End Sub

    Private Sub Elemento3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Elemento3ToolStripMenuItem.Click, ToolStripMenuItem29.Click
        WebBrowser1.Navigate(IndirizzoIniziale & "stazione=" & GetSetting("SmartTuner", "Preferiti", "Indirizzo3", "") & light)
    End Sub

    Private Sub Elemento4ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Elemento4ToolStripMenuItem.Click, ToolStripMenuItem30.Click
        WebBrowser1.Navigate(IndirizzoIniziale & "stazione=" & GetSetting("SmartTuner", "Preferiti", "Indirizzo4", "") & light)

    End Sub

    ''' <summary>
    ''' Slot 5 is the last one handled. A sixth favourite would need its own menu items, handler and
    ''' Indirizzo6 value.
    ''' </summary>
    Private Sub Elemento5ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Elemento5ToolStripMenuItem.Click, ToolStripMenuItem31.Click
        WebBrowser1.Navigate(IndirizzoIniziale & "stazione=" & GetSetting("SmartTuner", "Preferiti", "Indirizzo5", "") & light)

    End Sub

    Private Sub PreferitiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PreferitiToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreferitiToolStripMenuItem.Click

    End Sub

    Private Sub ToolStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ToolStrip1.ItemClicked

    End Sub

    Private Sub ToolStripTextBox2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripTextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripMenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ImpostazioniToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub ToolStripMenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Two menu items share this handler. A mailto URL passed to Process.Start opens the system's
    ''' default mail client with the recipient filled in.
    ''' </summary>
    Private Sub SegnalaProblemiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SegnalaProblemiToolStripMenuItem.Click, SegnalaProblemaToolStripMenuItem.Click
        System.Diagnostics.Process.Start("mailto:contatti@tuner-help.example")
    End Sub

    Private Sub MenuStrip1_ItemClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    Private Sub SegnalaProblemaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' These site links open in the system browser through Process.Start, not in WebBrowser1. They
    ''' have no Handles clause, so a click reaches them only through a handler attached with
    ''' AddHandler.
    ''' </summary>
    Private Sub LaRepubblicaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("http://www.repubblica.it")
    End Sub

    Private Sub IlCorriereDellaSeraToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("http://www.corriere.it")
    End Sub

    Private Sub SkyTg24ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("http://www.skytg24.it")
    End Sub

    Private Sub RaiNews24ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("http://www.rainews24.it")
    End Sub

    Private Sub IlSole24OreToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("http://www.ilsole24ore.com")
    End Sub

    Private Sub MeteoitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("http://www.meteo.it")
    End Sub

    Private Sub RaiitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("http://www.rai.it")
    End Sub

    Private Sub MediasetitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("http://www.mediaset.it")
    End Sub

    Private Sub La7itToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("http://www.la7.it")
    End Sub

    Private Sub MTVitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("http://www.mtv.it")
    End Sub

    Private Sub DigitalSatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("http://www.digital-sat.it")
    End Sub

    Private Sub PagineBiancheToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("http://www.paginebianche.it")
    End Sub

    Private Sub PagineGialleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("http://www.paginegialle.it")
    End Sub

    Private Sub GuidaTVDiSKYLifeitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("http://www.skylife.it")
    End Sub

    ''' <summary>
    ''' Minimising turns into hiding to the tray: the icon is made visible first, then the window is
    ''' hidden, which removes it from the taskbar.
    ''' </summary>
    Private Sub frmMain_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        If Me.WindowState = FormWindowState.Minimized Then
            NotifyIcon1.Visible = True
            Me.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Enter runs the search through PerformClick, so the URL is built exactly as by the button.
    ''' The text is cleared afterwards, because clearing it first would navigate with an empty
    ''' station.
    ''' </summary>
    Private Sub ToolStripTextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            ToolStripButton2.PerformClick()
            ToolStripTextBox1.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Four "choose by genre" items share this handler. They set tipo to 1 and genere to "1" before
    ''' the blocking ShowDialog, so the chooser sees both when it opens.
    ''' </summary>
    Private Sub ScegliPerGenereToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScegliPerGenereToolStripMenuItem1.Click, ScegliPerGenereToolStripMenuItem2.Click, ScegliPerGenereToolStripMenuItem.Click, ScegliPerGenereToolStripMenuItem3.Click
        frmSceltaStazione.tipo.Text = 1
        frmSceltaStazione.genere.Text = "1"
        frmSceltaStazione.ShowDialog()
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Same as the genre handler, but with genere "2", which selects the other listing mode in the
    ''' chooser.
    ''' </summary>
    Private Sub AltreSelezioniToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AltreSelezioniToolStripMenuItem.Click
        frmSceltaStazione.tipo.Text = 1
        frmSceltaStazione.genere.Text = "2"
        frmSceltaStazione.ShowDialog()
    End Sub
End Class
