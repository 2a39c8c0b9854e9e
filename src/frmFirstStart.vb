''' <summary>
''' First-start dialog, shown modally by frmMain_Load when ModalitaUltimaStazione is missing.
''' </summary>
Public Class frmFirstStart

    ''' <summary>
    ''' frmMain_Load compares Connessione and ModalitaUltimaStazione with 1 as soon as this dialog
    ''' returns, so both are saved however it is closed: the connection chosen and start mode 1
    ''' (portal home).
    ''' </summary>
    Private Sub frmFirstStart_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        SaveSetting("SmartTuner", "Impostazioni", "Connessione", IIf(RadioLight.Checked, "1", "0"))
        SaveSetting("SmartTuner", "Impostazioni", "ModalitaUltimaStazione", "1")
    End Sub

End Class
