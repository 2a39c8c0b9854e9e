Public Class AvvioTest

    <Fact>
    Public Sub ModalitaTreApreLaStazioneIniziale()
        Esegui(Sub()
                   Dim principale = Avvia("ModalitaUltimaStazione", "3", "StazioneIniziale", "12", "Connessione", "1")
                   Assert.Equal(Portale & "stazione=12&light=1", principale.WebBrowser1.Url.ToString)
                   Attendi(Function() principale.Text = "WebRadio Live - Stazione 12 (light) - SmartTuner")
               End Sub)
    End Sub

End Class
