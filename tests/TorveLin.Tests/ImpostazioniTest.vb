''' <summary>
''' Job 10: the settings dialog, from each of its three places.
''' </summary>
Public Class ImpostazioniTest

    ''' <summary>
    ''' The same dialog is opened from each of three menu entries in turn. CheckLight is flipped on
    ''' each pass starting from Connessione 0, so it goes on, off, on, and passes 0 and 2 expect
    ''' &amp;light=1. Choosing RadioStazione must store mode 3, and Home must then open the station
    ''' just typed.
    ''' </summary>
    <Fact>
    Public Sub OKSalvaEHomeLeSegue()
        Esegui(Sub()
                   Dim principale = Avvia("ModalitaUltimaStazione", "1", "Connessione", "0")
                   Dim voci() As ToolStripItem = {principale.ImpostazioniToolStripMenuItem1, principale.ToolStripImpostazioni, principale.ImpostazioniToolStripMenuItem}
                   Dim stazioni() As String = {"15", "33", "47"}
                   For i As Integer = 0 To 2
                       Dim numero As String = stazioni(i)
                       Quando(Of Global.TorveLin.frmImpostazioni)(
                           Sub(f)
                               f.CheckLight.Checked = Not f.CheckLight.Checked
                               f.RadioStazione.Checked = True
                               f.TextStazione.Text = numero
                               f.CheckBallon.Checked = True
                               f.OK_Button.PerformClick()
                           End Sub)
                       voci(i).PerformClick()
                       Assert.Equal("3", GetSetting("SmartTuner", "Impostazioni", "ModalitaUltimaStazione"))
                       Assert.Equal("1", GetSetting("SmartTuner", "Impostazioni", "Ballon"))
                       principale.ToolStripHome.PerformClick()
                       AttendiPagina(principale.WebBrowser1, Portale & "stazione=" & numero & If(i Mod 2 = 0, "&light=1", ""))
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub MostraIValoriSalvatiEAnnullaNonSalva()
        Esegui(Sub()
                   ' Mode 2 and Connessione 1 are what the dialog must show as RadioUltima and a
                   ' checked CheckLight.
                   Dim principale = Avvia("ModalitaUltimaStazione", "2", "Connessione", "1", "UltimaStazione", Portale & "stazione=5", "StazioneIniziale", "21", "Ballon", "1")
                   Dim visti As String = ""
                   Quando(Of Global.TorveLin.frmImpostazioni)(
                       Sub(f)
                           ' Booleans joined to strings give "True" or "False", so the expected
                           ' line reads light on, last station chosen, home not chosen, station 21
                           ' and balloon on.
                           visti = f.CheckLight.Checked & " " & f.RadioUltima.Checked & " " & f.RadioHome.Checked & " " & f.TextStazione.Text & " " & f.CheckBallon.Checked
                           f.RadioHome.Checked = True
                           f.CheckLight.Checked = False
                           ' Home is chosen and light cleared before Cancel, so the stored mode 2
                           ' and Connessione 1 that follow show that Cancel writes nothing.
                           f.Cancel_Button.PerformClick()
                       End Sub)
                   principale.ImpostazioniToolStripMenuItem1.PerformClick()
                   Assert.Equal("True True False 21 True", visti)
                   Assert.Equal("2", GetSetting("SmartTuner", "Impostazioni", "ModalitaUltimaStazione"))
                   Assert.Equal("1", GetSetting("SmartTuner", "Impostazioni", "Connessione"))
               End Sub)
    End Sub

End Class
