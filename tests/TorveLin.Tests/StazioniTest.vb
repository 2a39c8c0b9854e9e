''' <summary>
''' Job 7: choosing a station from the list, all, by genre or by other selection.
''' </summary>
Public Class StazioniTest

    ''' <summary>
    ''' Filled by Scegli's handler inside the chooser and read by the assertions once the menu click
    ''' returns; categorie is Nothing when the upper list was hidden.
    ''' </summary>
    Private categorie() As String
    Private offerte() As String

    ''' <summary>
    ''' In the chooser, picks categoria in the upper list (when it is shown) and then the station
    ''' in the lower one, noting what each list offered, and clicks OK.
    ''' </summary>
    Private Sub Scegli(ByVal categoria As String, ByVal stazione As String)
        Quando(Of Global.TorveLin.frmSceltaStazione)(
            Sub(f)
                ' Read before a category is selected, so it holds every category offered; offerte
                ' is read after, so it shows the lower list as narrowed by that choice.
                categorie = If(f.ListBox1.Visible, f.ListBox1.Items.Cast(Of String)().ToArray(), Nothing)
                If categoria IsNot Nothing Then f.ListBox1.SelectedItem = categoria
                offerte = f.ListBox2.Items.Cast(Of String)().ToArray()
                f.ListBox2.SelectedItem = stazione
                f.OK_Button.PerformClick()
            End Sub)
    End Sub

    ''' <summary>
    ''' Every all-stations item must hide the category list and offer all six stations, even after
    ''' an earlier pick by genre.
    ''' </summary>
    <Fact>
    Public Sub TutteLeStazioni()
        Esegui(Sub()
                   Dim principale = Avvia("ModalitaUltimaStazione", "1", "Connessione", "0")
                   ' A genre chosen first must not narrow the later lists of all stations.
                   Scegli("Jazz", "15 - Jazz Notte")
                   principale.ScegliPerGenereToolStripMenuItem.PerformClick()
                   AttendiPagina(principale.WebBrowser1, Portale & "stazione=15")
                   For Each voce As ToolStripItem In {principale.ListaStazioniToolStripMenuItem, principale.VisualizzaTutteLeStazioniToolStripMenuItem, principale.ToolStripMenuItem9}
                       Scegli(Nothing, "47 - Notizie 24")
                       voce.PerformClick()
                       AttendiPagina(principale.WebBrowser1, Portale & "stazione=47")
                       Assert.Null(categorie)
                       Assert.Equal({"12 - Radio Dodici", "15 - Jazz Notte", "21 - Classica Viva", "33 - Rock Italia", "47 - Notizie 24", "58 - Successi Pop"}, offerte)
                       ' Leaving for station 5 makes the next arrival at stazione=47 a new
                       ' navigation.
                       Vai(principale, "5")
                   Next
               End Sub)
    End Sub

    ''' <summary>
    ''' Each of the four genre items must list the five genres and, for Pop, only stations 12 and
    ''' 58; with Connessione "1" the address ends in "&amp;light=1".
    ''' </summary>
    <Fact>
    Public Sub PerGenereEPerAltreSelezioni()
        Esegui(Sub()
                   Dim principale = Avvia("ModalitaUltimaStazione", "1", "Connessione", "1")
                   For Each voce As ToolStripItem In {principale.ScegliPerGenereToolStripMenuItem2, principale.ScegliPerGenereToolStripMenuItem1, principale.ScegliPerGenereToolStripMenuItem, principale.ScegliPerGenereToolStripMenuItem3}
                       Scegli("Pop", "58 - Successi Pop")
                       voce.PerformClick()
                       AttendiPagina(principale.WebBrowser1, Portale & "stazione=58&light=1")
                       Assert.Equal({"Pop", "Jazz", "Classica", "Rock", "Informazione"}, categorie)
                       Assert.Equal({"12 - Radio Dodici", "58 - Successi Pop"}, offerte)
                       ' Home returns to the portal between picks, so the next wait for
                       ' stazione=58 needs a new navigation.
                       principale.ToolStripHome.PerformClick()
                       AttendiPagina(principale.WebBrowser1, Portale & "&light=1")
                   Next
                   Scegli("Novità", "33 - Rock Italia")
                   ' Altre selezioni offers its own two categories, and "Novità" narrows the list
                   ' to three stations.
                   principale.AltreSelezioniToolStripMenuItem.PerformClick()
                   AttendiPagina(principale.WebBrowser1, Portale & "stazione=33&light=1")
                   Assert.Equal({"Le più ascoltate", "Novità"}, categorie)
                   Assert.Equal({"15 - Jazz Notte", "33 - Rock Italia", "58 - Successi Pop"}, offerte)
               End Sub)
    End Sub

    <Fact>
    Public Sub IlMenuDellAreaDiNotificaTornaUtilizzabile()
        Esegui(Sub()
                   Dim principale = Avvia("ModalitaUltimaStazione", "1", "Connessione", "0")
                   ' Starts True, so the assertion below fails if the handler never ran.
                   Dim durante As Boolean = True
                   Quando(Of Global.TorveLin.frmSceltaStazione)(
                       Sub(f)
                           durante = principale.Areadinotifica.Enabled
                           f.Cancel_Button.PerformClick()
                       End Sub)
                   principale.ListaStazioni1ToolStripMenuItem1.PerformClick()
                   ' The notification-area menu is disabled while the chooser is open and enabled
                   ' again once it closes; cancelling leaves the portal page where it was.
                   Assert.False(durante)
                   Assert.True(principale.Areadinotifica.Enabled)
                   Assert.Equal(Portale, principale.WebBrowser1.Url.ToString)
               End Sub)
    End Sub

End Class
