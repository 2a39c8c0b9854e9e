''' <summary>
''' Job 11: showing and hiding the bars and the menu.
''' </summary>
Public Class VistaTest

    ''' <summary>
    ''' Each view item toggles its bar, its check mark and its setting together. The window's height
    ''' changes by the bar's height both ways: for ToolStrip1, 25 pixels less and then back.
    ''' </summary>
    <Fact>
    Public Sub OgniBarraSiNascondeESiMostra()
        Esegui(Sub()
                   Dim principale = Avvia("ModalitaUltimaStazione", "1", "Connessione", "0", "Barra1", "1", "Barra2", "1", "StatusBar", "1", "Menu", "1")
                   Dim barre() As ToolStrip = {principale.ToolStrip1, principale.ToolStrip2, principale.StatusStrip1, principale.MenuStrip1}
                   Dim voci() As ToolStripMenuItem = {principale.BarraDegliStrumentiToolStripMenuItem, principale.StazioniToolStripMenuItem, principale.BarraDiStatoToolStripMenuItem, principale.VisualizzaMenùClassiciToolStripMenuItem}
                   Dim chiavi() As String = {"Barra1", "Barra2", "StatusBar", "Menu"}
                   ' Expected height of each bar in pixels, in the same order as barre, voci and
                   ' chiavi.
                   Dim pixel() As Integer = {25, 25, 22, 24}
                   For i As Integer = 0 To 3
                       ' Read anew on each pass, so each bar is measured against the height just
                       ' before its own click.
                       Dim altezza As Integer = principale.Height
                       voci(i).PerformClick()
                       Assert.False(barre(i).Visible Or voci(i).Checked)
                       Assert.Equal("0", GetSetting("SmartTuner", "Impostazioni", chiavi(i)))
                       Assert.Equal(altezza - pixel(i), principale.Height)
                       voci(i).PerformClick()
                       Assert.True(barre(i).Visible And voci(i).Checked)
                       Assert.Equal("1", GetSetting("SmartTuner", "Impostazioni", chiavi(i)))
                       Assert.Equal(altezza, principale.Height)
                   Next
                   Dim prima As Integer = principale.Height
                   ' NascondiMenuClassici hides the menu bar too and must clear the same check
                   ' mark and setting as the Visualizza item, with the same 24-pixel drop.
                   principale.NascondiMenuClassiciToolStripMenuItem.PerformClick()
                   Assert.False(principale.MenuStrip1.Visible Or principale.VisualizzaMenùClassiciToolStripMenuItem.Checked)
                   Assert.Equal("0", GetSetting("SmartTuner", "Impostazioni", "Menu"))
                   Assert.Equal(prima - 24, principale.Height)
               End Sub)
    End Sub

End Class
