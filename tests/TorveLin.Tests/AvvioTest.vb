''' <summary>
''' Job 1, the start: first start, start modes, bars, favourites menus, Timer1.
''' </summary>
Public Class AvvioTest

    ''' <summary>
    ''' With no stored settings, Avvia brings up the first-start dialog. Choosing light must store
    ''' Connessione 1 and mode 1 and open the portal with &amp;light=1. Empty favourites are stored
    ''' as "0", and ToolStripMenuItem22 and 26 are then available, whereas they are hidden once a
    ''' favourite has a name.
    ''' </summary>
    <Fact>
    Public Sub PrimoAvvioSalvaLaSceltaEApreIlPortale()
        Esegui(Sub()
                   Quando(Of Global.TorveLin.frmFirstStart)(Sub(f)
                                                                f.RadioLight.Checked = True
                                                                f.OK_Button.PerformClick()
                                                            End Sub)
                   ' The height is read before start so that the shrink caused by the hidden
                   ' strips can be measured.
                   Dim altezza As Integer = Moduli.frmMain.Height
                   Dim principale = Avvia()
                   Assert.Equal("1", GetSetting("SmartTuner", "Impostazioni", "Connessione"))
                   Assert.Equal("1", GetSetting("SmartTuner", "Impostazioni", "ModalitaUltimaStazione"))
                   Assert.Equal(Portale & "&light=1", principale.WebBrowser1.Url.ToString)
                   Assert.Equal("0", GetSetting("SmartTuner", "Preferiti", "Indirizzo5"))
                   Assert.True(principale.ToolStripMenuItem22.Available And principale.ToolStripMenuItem26.Available)
                   ' Only the stations bar is shown at first: the status bar, the navigation bar and
                   ' the menu each take their height off the window.
                   Assert.True(principale.ToolStrip2.Visible)
                   Assert.False(principale.MenuStrip1.Visible Or principale.ToolStrip1.Visible Or principale.StatusStrip1.Visible)
                   ' The menu, the navigation bar and the status bar are hidden together, leaving
                   ' the window 22 + 25 + 24 = 71 pixels shorter than the starting height.
                   Assert.Equal(altezza - 22 - 25 - 24, principale.Height)
                   Assert.True(Moduli.SplashScreen1.Visible)
               End Sub)
    End Sub

    ''' <summary>
    ''' Closing the first-start dialog without OK still writes Connessione, as 0, and the portal
    ''' then opens without the light parameter.
    ''' </summary>
    <Fact>
    Public Sub PrimoAvvioChiusoSenzaOKSalvaComunque()
        Esegui(Sub()
                   Quando(Of Global.TorveLin.frmFirstStart)(Sub(f) f.Close())
                   Dim principale = Avvia()
                   Assert.Equal("0", GetSetting("SmartTuner", "Impostazioni", "Connessione"))
                   Assert.Equal(Portale, principale.WebBrowser1.Url.ToString)
               End Sub)
    End Sub

    ''' <summary>
    ''' Mode 3 opens StazioneIniziale, and Connessione 1 adds light=1. The portal server titles that
    ''' page "WebRadio Live - Stazione 12 (light)", and the window appends " - SmartTuner".
    ''' </summary>
    <Fact>
    Public Sub ModalitaTreApreLaStazioneIniziale()
        Esegui(Sub()
                   Dim principale = Avvia("ModalitaUltimaStazione", "3", "StazioneIniziale", "12", "Connessione", "1")
                   Assert.Equal(Portale & "stazione=12&light=1", principale.WebBrowser1.Url.ToString)
                   Attendi(Function() principale.Text = "WebRadio Live - Stazione 12 (light) - SmartTuner")
               End Sub)
    End Sub

    ''' <summary>
    ''' Mode 2 reopens UltimaStazione, but about:blank is not reopened; the portal is loaded
    ''' instead.
    ''' </summary>
    <Fact>
    Public Sub ModalitaDueNonRiapreUnaPaginaVuota()
        Esegui(Sub()
                   Dim principale = Avvia("ModalitaUltimaStazione", "2", "Connessione", "0", "UltimaStazione", "about:blank")
                   Assert.Equal(Portale, principale.WebBrowser1.Url.ToString)
               End Sub)
    End Sub

    ''' <summary>
    ''' Barra2 set to 0 hides ToolStrip2 and unchecks its menu entry, so only its 25 pixels come off
    ''' the window. The menu, navigation and status strips stay shown.
    ''' </summary>
    <Fact>
    Public Sub LeBarreSalvateSiApplicanoAllAvvio()
        Esegui(Sub()
                   Dim altezza As Integer = Moduli.frmMain.Height
                   Dim principale = Avvia("ModalitaUltimaStazione", "1", "Connessione", "0", "Barra1", "1", "Barra2", "0", "StatusBar", "1", "Menu", "1")
                   Assert.True(principale.MenuStrip1.Visible And principale.ToolStrip1.Visible And principale.StatusStrip1.Visible)
                   Assert.False(principale.ToolStrip2.Visible)
                   Assert.True(principale.BarraDegliStrumentiToolStripMenuItem.Checked And principale.BarraDiStatoToolStripMenuItem.Checked)
                   Assert.False(principale.StazioniToolStripMenuItem.Checked)
                   Assert.Equal(altezza - 25, principale.Height)
               End Sub)
    End Sub

    ''' <summary>
    ''' A saved name for slot 2 appears on both favourites menus. Slot 1, with nothing saved, stays
    ''' hidden, and so do ToolStripMenuItem22 and 26.
    ''' </summary>
    <Fact>
    Public Sub IMenuDeiPreferitiMostranoINomiSalvati()
        Esegui(Sub()
                   Dim principale = Avvia("ModalitaUltimaStazione", "1", "Connessione", "0", "Elemento2", "Rock Italia", "Indirizzo2", "33")
                   Assert.Equal("Rock Italia", principale.Elemento2ToolStripMenuItem.Text)
                   Assert.Equal("Rock Italia", principale.ToolStripMenuItem28.Text)
                   Assert.True(principale.Elemento2ToolStripMenuItem.Available)
                   Assert.False(principale.Elemento1ToolStripMenuItem.Available Or principale.ToolStripMenuItem27.Available)
                   Assert.False(principale.ToolStripMenuItem22.Available Or principale.ToolStripMenuItem26.Available)
               End Sub)
    End Sub

    ''' <summary>
    ''' The window title follows the page title plus " - SmartTuner". With no forward history
    ''' ToolStripAvanti is off, and after a second page the three Back controls all become enabled.
    ''' </summary>
    <Fact>
    Public Sub Timer1AggiornaTitoloStatoEPulsanti()
        Esegui(Sub()
                   Dim principale = Avvia("ModalitaUltimaStazione", "1", "Connessione", "0")
                   Attendi(Function() principale.Text = "WebRadio Live - Portale - SmartTuner")
                   Assert.Equal(Now.ToLongDateString, principale.ToolStripStatusData.Text)
                   Assert.False(principale.ToolStripProgressBar1.Visible)
                   Assert.False(principale.ToolStripAvanti.Enabled)
                   Vai(principale, "15")
                   Attendi(Function() principale.ToolStripIndietro.Enabled And principale.IndietroToolStripMenuItem.Enabled And principale.IndietroToolStripMenuItem1.Enabled)
               End Sub)
    End Sub

End Class
