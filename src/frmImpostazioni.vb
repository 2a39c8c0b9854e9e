''' <summary>
''' Settings dialog. Connessione "1" selects the light page; ModalitaUltimaStazione is the start
''' mode (1 portal home, 2 last station, 3 the station in StazioneIniziale); Ballon "1" shows the
''' balloon after each page.
''' </summary>
Public Class frmImpostazioni

    ''' <summary>
    ''' The default instance is shown again and again, so the stored values are read each time it
    ''' becomes visible, not only at the first Load.
    ''' </summary>
    Private Sub frmImpostazioni_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        CheckLight.Checked = GetSetting("SmartTuner", "Impostazioni", "Connessione", "") = "1"
        RadioHome.Checked = GetSetting("SmartTuner", "Impostazioni", "ModalitaUltimaStazione", "") = "1"
        RadioUltima.Checked = GetSetting("SmartTuner", "Impostazioni", "ModalitaUltimaStazione", "") = "2"
        RadioStazione.Checked = GetSetting("SmartTuner", "Impostazioni", "ModalitaUltimaStazione", "") = "3"
        TextStazione.Text = GetSetting("SmartTuner", "Impostazioni", "StazioneIniziale", "")
        CheckBallon.Checked = GetSetting("SmartTuner", "Impostazioni", "Ballon", "") = "1"
    End Sub

    ''' <summary>
    ''' Annulla saves nothing. A changed connection is read again by the next Home.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        SaveSetting("SmartTuner", "Impostazioni", "Connessione", IIf(CheckLight.Checked, "1", "0"))
        If RadioHome.Checked Then SaveSetting("SmartTuner", "Impostazioni", "ModalitaUltimaStazione", "1")
        If RadioUltima.Checked Then SaveSetting("SmartTuner", "Impostazioni", "ModalitaUltimaStazione", "2")
        If RadioStazione.Checked Then SaveSetting("SmartTuner", "Impostazioni", "ModalitaUltimaStazione", "3")
        SaveSetting("SmartTuner", "Impostazioni", "StazioneIniziale", TextStazione.Text)
        SaveSetting("SmartTuner", "Impostazioni", "Ballon", IIf(CheckBallon.Checked, "1", "0"))
    End Sub

End Class
