''' <summary>
''' Job 12: the notification area.
''' </summary>
Public Class AreaNotificaTest

    ''' <summary>
    ''' Each of the three hide entries is checked in turn. Each pass ends with the window shown
    ''' again, so the next entry starts from the same state. The tray menu's Show and Hide entries
    ''' are checked only after its Opening is raised, because that is when their Available state is
    ''' set.
    ''' </summary>
    <Fact>
    Public Sub LaFinestraSiNascondeETornaDallIcona()
        Esegui(Sub()
                   Dim principale = Avvia("ModalitaUltimaStazione", "1", "Connessione", "0")
                   Dim doppioClic As New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0)
                   For Each nascondi As ToolStripItem In {principale.RiduciNellareaDiNotificaToolStripMenuItem, principale.ToolStripButton4, principale.NascondiFinestraToolStripMenuItem}
                       nascondi.PerformClick()
                       Assert.False(principale.Visible)
                       Solleva(principale.Areadinotifica, "OnOpening", New ComponentModel.CancelEventArgs())
                       Assert.True(principale.MostraFinestraToolStripMenuItem.Available)
                       Assert.False(principale.NascondiFinestraToolStripMenuItem.Available)
                       Solleva(principale.NotifyIcon1, "OnMouseDoubleClick", doppioClic)
                       Assert.True(principale.Visible)
                       Solleva(principale.Areadinotifica, "OnOpening", New ComponentModel.CancelEventArgs())
                       Assert.False(principale.MostraFinestraToolStripMenuItem.Available)
                       Assert.True(principale.NascondiFinestraToolStripMenuItem.Available)
                   Next
                   ' After the loop the window is visible, so this double-click hides it. A
                   ' double-click on the icon therefore toggles the window rather than only
                   ' showing it.
                   Solleva(principale.NotifyIcon1, "OnMouseDoubleClick", doppioClic)
                   Assert.False(principale.Visible)
                   principale.MostraFinestraToolStripMenuItem.PerformClick()
                   Assert.True(principale.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub IlFumettoDiceLaStazioneInAscolto()
        Esegui(Sub()
                   Dim principale = Avvia("ModalitaUltimaStazione", "1", "Connessione", "0", "Ballon", "1")
                   Dim fumetto As String = ""
                   ' The balloon text is copied each time a page finishes loading, so the value
                   ' seen is the one set for the last page.
                   AddHandler principale.WebBrowser1.DocumentCompleted, Sub() fumetto = principale.NotifyIcon1.BalloonTipText
                   Vai(principale, "21")
                   Assert.Equal("Stai ascoltando:WebRadio Live - Stazione 21", fumetto)
                   Assert.Equal("WebRadio Live - Stazione 21 - SmartTuner", principale.NotifyIcon1.Text)
                   ' A longer title is cut to fit the icon's 63 characters.
                   principale.WebBrowser1.Navigate("http://www.tuner-help.example/st/help/stazioni-preferite-e-impostazioni.htm")
                   AttendiPagina(principale.WebBrowser1, "impostazioni.htm")
                   ' Worked count: "SmartTuner Help - " is 18 characters and the cut path is 32,
                   ' giving 50; " - SmartTuner" adds 13, for 63 in all.
                   Assert.Equal("SmartTuner Help - /st/help/stazioni-preferite-e-im - SmartTuner", principale.NotifyIcon1.Text)
                   ' Ballon is switched off in the stored settings while the window is open. The
                   ' balloon must then not name station 15, so the setting is expected to take
                   ' effect without a restart.
                   SaveSetting("SmartTuner", "Impostazioni", "Ballon", "0")
                   Vai(principale, "15")
                   Assert.NotEqual("Stai ascoltando:WebRadio Live - Stazione 15", fumetto)
               End Sub)
    End Sub

End Class
