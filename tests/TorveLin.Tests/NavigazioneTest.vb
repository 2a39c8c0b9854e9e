''' <summary>
''' Jobs 2 to 6 and 17: Home, Back and Forward, Refresh, the station number, "Vai a...", a failed
''' page.
''' </summary>
Public Class NavigazioneTest

    ''' <summary>
    ''' Home reads the start mode and Connessione each time it is clicked, not only at start-up. The
    ''' settings are changed after Avvia, and the expected address follows them. Mode 3 leads to
    ''' StazioneIniziale and mode 2 to UltimaStazione. Mode 1 leads to the portal page itself, with
    ''' "&amp;light=1" added when Connessione is "1".
    ''' </summary>
    <Fact>
    Public Sub HomeSegueLaModalitaERicalcolaLight()
        Esegui(Sub()
                   Dim principale = Avvia("ModalitaUltimaStazione", "1", "Connessione", "1")
                   SaveSetting("SmartTuner", "Impostazioni", "Connessione", "0")
                   SaveSetting("SmartTuner", "Impostazioni", "ModalitaUltimaStazione", "3")
                   SaveSetting("SmartTuner", "Impostazioni", "StazioneIniziale", "21")
                   ' The four Home items are tried in turn; going to station 5 first means
                   ' reaching stazione=21 is the work of that item's click, not of the one before.
                   For Each home As ToolStripItem In {principale.HomeToolStripMenuItem, principale.ToolStripHome, principale.HomeToolStripMenuItem1, principale.ToolStripMenuItem11}
                       Vai(principale, "5")
                       home.PerformClick()
                       AttendiPagina(principale.WebBrowser1, Portale & "stazione=21")
                   Next
                   SaveSetting("SmartTuner", "Impostazioni", "ModalitaUltimaStazione", "2")
                   ' Stazione 5 differs from the page now shown (stazione=21), so arriving there
                   ' proves Home read the saved UltimaStazione.
                   SaveSetting("SmartTuner", "Impostazioni", "UltimaStazione", Portale & "stazione=5")
                   principale.ToolStripHome.PerformClick()
                   AttendiPagina(principale.WebBrowser1, Portale & "stazione=5")
                   SaveSetting("SmartTuner", "Impostazioni", "ModalitaUltimaStazione", "1")
                   SaveSetting("SmartTuner", "Impostazioni", "Connessione", "1")
                   principale.ToolStripHome.PerformClick()
                   ' AttendiPagina compares the end of the address, so this holds for Portale
                   ' followed directly by "&light=1", with no station number.
                   AttendiPagina(principale.WebBrowser1, Portale & "&light=1")
                   ' A Connessione never saved counts as "0".
                   DeleteSetting("SmartTuner", "Impostazioni", "Connessione")
                   ' ToolStripMenuItem11 is one of the Home items tried above; Portale ends in
                   ' "?", so the wait succeeds only if "&light=1" is no longer appended.
                   principale.ToolStripMenuItem11.PerformClick()
                   AttendiPagina(principale.WebBrowser1, Portale)
               End Sub)
    End Sub

    ''' <summary>
    ''' Back and Forward are checked through each of their three items, alternating between stations
    ''' 12 and 15. Before each click the test waits for that item to be enabled, so a click never
    ''' lands on an item still disabled after the previous navigation.
    ''' </summary>
    <Fact>
    Public Sub IndietroEAvantiDaOgniPosto()
        Esegui(Sub()
                   Dim principale = Avvia("ModalitaUltimaStazione", "1", "Connessione", "0")
                   Vai(principale, "12")
                   Vai(principale, "15")
                   principale.ToolStripIndietro.PerformClick()
                   AttendiPagina(principale.WebBrowser1, "stazione=12")
                   Attendi(Function() principale.AvantiToolStripMenuItem.Enabled)
                   principale.AvantiToolStripMenuItem.PerformClick()
                   AttendiPagina(principale.WebBrowser1, "stazione=15")
                   Attendi(Function() principale.IndietroToolStripMenuItem1.Enabled)
                   principale.IndietroToolStripMenuItem1.PerformClick()
                   AttendiPagina(principale.WebBrowser1, "stazione=12")
                   Attendi(Function() principale.ToolStripAvanti.Enabled)
                   principale.ToolStripAvanti.PerformClick()
                   AttendiPagina(principale.WebBrowser1, "stazione=15")
                   Attendi(Function() principale.IndietroToolStripMenuItem.Enabled)
                   principale.IndietroToolStripMenuItem.PerformClick()
                   AttendiPagina(principale.WebBrowser1, "stazione=12")
                   Attendi(Function() principale.AvantiToolStripMenuItem1.Enabled)
                   principale.AvantiToolStripMenuItem1.PerformClick()
                   AttendiPagina(principale.WebBrowser1, "stazione=15")
               End Sub)
    End Sub

    ''' <summary>
    ''' Refresh is judged at the server: Richieste counts the logged request lines containing
    ''' stazione=47, and each of the three items must add exactly one and let the page finish
    ''' loading.
    ''' </summary>
    <Fact>
    Public Sub AggiornaRicaricaLaPagina()
        Esegui(Sub()
                   Dim principale = Avvia("ModalitaUltimaStazione", "1", "Connessione", "0")
                   Vai(principale, "47")
                   For Each aggiorna As ToolStripItem In {principale.ToolStripAggiorna, principale.AggiornaToolStripMenuItem, principale.AggiornaToolStripMenuItem1}
                       ' Taken afresh on each pass, so if the log holds one such request after
                       ' Vai, the expected counts are 2, 3 and then 4.
                       Dim prima As Integer = Richieste("stazione=47")
                       aggiorna.PerformClick()
                       ' Equality is required, so a click that caused two requests keeps this
                       ' waiting until the 15-second limit throws.
                       Attendi(Function() Richieste("stazione=47") = prima + 1 And principale.WebBrowser1.ReadyState = WebBrowserReadyState.Complete)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub InvioNellaCasellaVaAllaStazioneELaSvuota()
        Esegui(Sub()
                   Dim principale = Avvia("ModalitaUltimaStazione", "1", "Connessione", "1")
                   principale.ToolStripTextBox1.Text = "58"
                   ' Solleva invokes the box's own OnKeyDown, so KeyDown is raised as a real Enter
                   ' press would raise it.
                   Solleva(principale.ToolStripTextBox1, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                   ' Checked before any message pumping, so the box must already be emptied by the
                   ' key handling itself.
                   Assert.Equal("", principale.ToolStripTextBox1.Text)
                   AttendiPagina(principale.WebBrowser1, Portale & "stazione=58&light=1")
                   Attendi(Function() principale.Text = "WebRadio Live - Stazione 58 (light) - SmartTuner")
               End Sub)
    End Sub

    <Fact>
    Public Sub VaiASuonaIlNumeroScrittoEAnnullaNo()
        Esegui(Sub()
                   Dim principale = Avvia("ModalitaUltimaStazione", "1", "Connessione", "1")
                   ' Quando must come before the click: the dialog opens modally and the click
                   ' does not return until it closes, while Quando's timer fires inside that modal
                   ' loop to fill the box.
                   Quando(Of Global.TorveLin.Stazione)(Sub(f)
                                                           f.TextBox1.Text = "33"
                                                           f.OK_Button.PerformClick()
                                                       End Sub)
                   principale.VaiAllaStazioneToolStripMenuItem.PerformClick()
                   AttendiPagina(principale.WebBrowser1, Portale & "stazione=33&light=1")
                   Quando(Of Global.TorveLin.Stazione)(Sub(f)
                                                           f.TextBox1.Text = "21"
                                                           f.OK_Button.PerformClick()
                                                       End Sub)
                   principale.VaiA1ToolStripMenuItem.PerformClick()
                   AttendiPagina(principale.WebBrowser1, Portale & "stazione=21&light=1")
                   Quando(Of Global.TorveLin.Stazione)(Sub(f)
                                                           f.TextBox1.Text = "15"
                                                           f.Cancel_Button.PerformClick()
                                                       End Sub)
                   principale.VaiAllaStazioneToolStripMenuItem.PerformClick()
                   ' One round of message pumping gives a navigation the chance to start, had
                   ' Cancel begun one, before the address is checked.
                   Application.DoEvents()
                   Assert.Equal(Portale & "stazione=21&light=1", principale.WebBrowser1.Url.ToString)
               End Sub)
    End Sub

    <Fact>
    Public Sub UnaPaginaNonTrovataMostraAvviso()
        Esegui(Sub()
                   Dim principale = Avvia("ModalitaUltimaStazione", "1", "Connessione", "0")
                   ' ToolStripButton2 is the "Vai" button used by Vai. Clicked here with a box the
                   ' test never filled, it must lead to avviso1.htm, which Prepara copies into the
                   ' program folder.
                   principale.ToolStripButton2.PerformClick()
                   AttendiPagina(principale.WebBrowser1, "/avviso1.htm")
                   Attendi(Function() principale.Text = "Stazione non raggiungibile - SmartTuner")
               End Sub)
    End Sub

End Class
