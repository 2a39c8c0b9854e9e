''' <summary>
''' Jobs 14 to 16: the help window, the web site and e-mail, About.
''' </summary>
Public Class AiutoTest

    ''' <summary>
    ''' The help window keeps its own history. Home and the first button load two pages, so Back
    ''' must return to /st/home.htm and Forward to /st/help/home.htm. Titles come from the portal
    ''' server, which names any path other than /radio/ "SmartTuner Help - " followed by the path.
    ''' </summary>
    <Fact>
    Public Sub LaFinestraDiAiutoNavigaConLaSuaBarra()
        Esegui(Sub()
                   Dim principale = Avvia("ModalitaUltimaStazione", "1", "Connessione", "0")
                   principale.RequisitiToolStripMenuItem.PerformClick()
                   Dim aiuto = Moduli.WebBrowser
                   Assert.True(aiuto.Visible)
                   AttendiPagina(aiuto.WebBrowser1, "http://www.tuner-help.example/st/help/requisiti.htm")
                   Assert.Equal("SmartTuner Help - /st/help/requisiti.htm", aiuto.WebBrowser1.DocumentTitle)
                   aiuto.ToolStripHome.PerformClick()
                   AttendiPagina(aiuto.WebBrowser1, "http://www.tunerhelp.example/st/home.htm")
                   aiuto.ToolStripButton1.PerformClick()
                   AttendiPagina(aiuto.WebBrowser1, "http://www.tunerhelp.example/st/help/home.htm")
                   ' Back and Forward are polled with Attendi rather than asserted at once,
                   ' because their state is only expected once the page has loaded.
                   Attendi(Function() aiuto.ToolStripIndietro.Enabled)
                   aiuto.ToolStripIndietro.PerformClick()
                   AttendiPagina(aiuto.WebBrowser1, "/st/home.htm")
                   Attendi(Function() aiuto.ToolStripAvanti.Enabled)
                   aiuto.ToolStripAvanti.PerformClick()
                   AttendiPagina(aiuto.WebBrowser1, "/st/help/home.htm")
                   ' Refresh reloads the same page with the same title, so the only sign of it is
                   ' one more request for that path. The count is taken first so it can be
                   ' compared.
                   Dim prima As Integer = Richieste("/st/help/home.htm")
                   aiuto.ToolStripAggiorna.PerformClick()
                   Attendi(Function() Richieste("/st/help/home.htm") = prima + 1)
               End Sub)
    End Sub

    <Fact>
    Public Sub SitoEPostaApronoLIndirizzo()
        Esegui(Sub()
                   Dim principale = Avvia("ModalitaUltimaStazione", "1", "Connessione", "0")
                   ' Mono's Process.Start cannot open an address on Linux and says so: the
                   ' exception shows that each entry hands its address to Process.Start.
                   For Each voce As ToolStripItem In {principale.VaiAlSitoDiMilaZoToolStripMenuItem, principale.SegnalaProblemiToolStripMenuItem, principale.SegnalaProblemaToolStripMenuItem}
                       Assert.Throws(Of ComponentModel.Win32Exception)(Sub() voce.PerformClick())
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub InformazioniMostraNomeEVersione()
        Esegui(Sub()
                   Dim principale = Avvia("ModalitaUltimaStazione", "1", "Connessione", "0")
                   Dim visto As String = ""
                   ' Quando is set up before the menu click so that its callback can read the
                   ' About labels and press OK once the dialog appears. The two labels, joined by
                   ' a space, must read the product name, "Versione " and the assembly's full
                   ' version string.
                   Quando(Of Global.TorveLin.frmAbout)(
                       Sub(f)
                           visto = f.LabelNome.Text & " " & f.LabelVersione.Text
                           f.OK_Button.PerformClick()
                       End Sub)
                   principale.InformazioniSuToolStripMenuItem.PerformClick()
                   Assert.Equal("WebRadio Live SmartTuner Versione " & GetType(Global.TorveLin.frmAbout).Assembly.GetName().Version.ToString, visto)
               End Sub)
    End Sub

End Class
