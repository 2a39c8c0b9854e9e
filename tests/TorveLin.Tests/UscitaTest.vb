''' <summary>
''' Job 13: leaving the program; start mode 2 resumes at the last page.
''' </summary>
Public Class UscitaTest

    ''' <summary>
    ''' Each of the three exit items must close and dispose the main window. The next Avvia, given
    ''' no settings, starts a new instance that in mode 2 resumes at stazione=47, the page last
    ''' visited, not the 12 saved at the start.
    ''' </summary>
    <Fact>
    Public Sub DopoOgniUscitaSiRiprendeDallUltimaPagina()
        Esegui(Sub()
                   For Each uscita As Func(Of Global.TorveLin.frmMain, ToolStripItem) In {
                           Function(p As Global.TorveLin.frmMain) p.EsciToolStripMenuItem,
                           Function(p As Global.TorveLin.frmMain) p.ToolStripMenuItem13,
                           Function(p As Global.TorveLin.frmMain) p.EsciDaSmartTunerToolStripMenuItem}
                       Dim principale = Avvia("ModalitaUltimaStazione", "2", "Connessione", "0", "UltimaStazione", Portale & "stazione=12")
                       Vai(principale, "47")
                       uscita(principale).PerformClick()
                       Attendi(Function() principale.IsDisposed)
                       ' My.Forms hands out a new frmMain once the previous one is disposed.
                       principale = Avvia()
                       Assert.Equal(Portale & "stazione=47", principale.WebBrowser1.Url.ToString)
                       principale.Dispose()
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub ChiudereLaFinestraSalvaLaPagina()
        Esegui(Sub()
                   Dim principale = Avvia("ModalitaUltimaStazione", "2", "Connessione", "0", "UltimaStazione", Portale & "stazione=12")
                   Vai(principale, "21")
                   ' Navigated has saved it already: only the closing can save it again.
                   SaveSetting("SmartTuner", "Impostazioni", "UltimaStazione", Portale & "stazione=12")
                   principale.EsciDaSmartTunerToolStripMenuItem.PerformClick()
                   Assert.Equal(Portale & "stazione=21", GetSetting("SmartTuner", "Impostazioni", "UltimaStazione"))
                   ' After exiting, the NotifyIcon must be hidden as well.
                   Assert.False(principale.NotifyIcon1.Visible)
               End Sub)
    End Sub

End Class
