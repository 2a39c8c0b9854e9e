''' <summary>
''' Jobs 8 and 9: playing a favourite, and organising them in frmPreferiti.
''' </summary>
Public Class PreferitiTest

    ''' <summary>
    ''' Favourites saved before start-up play from both menus. Slot 1 plays through
    ''' Elemento1ToolStripMenuItem and ToolStripMenuItem27, slot 5 through
    ''' Elemento5ToolStripMenuItem and ToolStripMenuItem31. Each goes to the portal with its
    ''' IndirizzoN as station number.
    ''' </summary>
    <Fact>
    Public Sub UnPreferitoSuonaDaiDueMenu()
        Esegui(Sub()
                   ' Avvia files the ElementoN and IndirizzoN keys under Preferiti and the rest
                   ' under Impostazioni.
                   Dim principale = Avvia("ModalitaUltimaStazione", "1", "Connessione", "0", "Elemento1", "Radio Dodici", "Indirizzo1", "12", "Elemento5", "Successi", "Indirizzo5", "58")
                   principale.Elemento1ToolStripMenuItem.PerformClick()
                   AttendiPagina(principale.WebBrowser1, Portale & "stazione=12")
                   principale.ToolStripMenuItem31.PerformClick()
                   AttendiPagina(principale.WebBrowser1, Portale & "stazione=58")
                   principale.ToolStripMenuItem27.PerformClick()
                   AttendiPagina(principale.WebBrowser1, Portale & "stazione=12")
                   principale.Elemento5ToolStripMenuItem.PerformClick()
                   AttendiPagina(principale.WebBrowser1, Portale & "stazione=58")
               End Sub)
    End Sub

    ''' <summary>
    ''' In frmPreferiti, "Cambia..." on slot 2: the station chosen in the chooser (none when
    ''' stazione is Nothing), then the name asked for; then OK.
    ''' </summary>
    Private Sub CambiaSecondo(ByVal stazione As String, ByVal nome As String)
        ' The handlers nest: this one runs inside frmPreferiti's modal loop and registers the
        ' chooser and name handlers before clicking Button8, because that click blocks until those
        ' dialogs close. Each inner timer then fires inside its own dialog's modal loop.
        Quando(Of Global.TorveLin.frmPreferiti)(
            Sub(preferiti)
                Quando(Of Global.TorveLin.frmSceltaStazione)(
                    Sub(f)
                        If stazione Is Nothing Then
                            f.Cancel_Button.PerformClick()
                        Else
                            ' SelectedItem takes effect only for a value equal to a list item,
                            ' here in its "number - name" form.
                            f.ListBox2.SelectedItem = stazione
                            f.OK_Button.PerformClick()
                        End If
                    End Sub)
                ' The name dialog is matched by its title rather than by type; its single TextBox
                ' takes the name and its AcceptButton confirms.
                Quando(Function(f) f.Text = "Inserisci il nome della stazione",
                       Sub(f)
                           f.Controls.OfType(Of TextBox)().Single().Text = nome
                           f.AcceptButton.PerformClick()
                       End Sub)
                preferiti.Button8.PerformClick()
                preferiti.OK_Button.PerformClick()
            End Sub)
    End Sub

    <Fact>
    Public Sub CambiaSceglieLaStazioneEIlNome()
        Esegui(Sub()
                   Dim principale = Avvia("ModalitaUltimaStazione", "1", "Connessione", "0")
                   ' Only the number part is stored: choosing "33 - Rock Italia" must give
                   ' Indirizzo2 "33" and Elemento2 "Rock".
                   CambiaSecondo("33 - Rock Italia", "Rock")
                   principale.OrganizzaToolStripMenuItem.PerformClick()
                   Assert.Equal("33", GetSetting("SmartTuner", "Preferiti", "Indirizzo2"))
                   Assert.Equal("Rock", GetSetting("SmartTuner", "Preferiti", "Elemento2"))
                   For Each voce As ToolStripMenuItem In {principale.Elemento2ToolStripMenuItem, principale.ToolStripMenuItem28}
                       Assert.True(voce.Available)
                       Assert.Equal("Rock", voce.Text)
                   Next
                   ' ToolStripMenuItem22 and ToolStripMenuItem26 must still be unavailable after
                   ' the change.
                   Assert.False(principale.ToolStripMenuItem22.Available Or principale.ToolStripMenuItem26.Available)
                   principale.ToolStripMenuItem28.PerformClick()
                   AttendiPagina(principale.WebBrowser1, Portale & "stazione=33")
                   ' The tray's Organizza opens the same dialog; the chooser closed without a
                   ' choice leaves the slot as it was.
                   CambiaSecondo(Nothing, "Altro")
                   principale.ToolStripMenuItem25.PerformClick()
                   Assert.Equal("33", GetSetting("SmartTuner", "Preferiti", "Indirizzo2"))
                   Assert.Equal("Rock", GetSetting("SmartTuner", "Preferiti", "Elemento2"))
               End Sub)
    End Sub

    ''' <summary>
    ''' Trace of the expected result: the slots start as A (12) and B (15). After Button4, slot 2
    ''' holds A, and Button2 then asks about B in a confirmation titled with its name. Answering Yes
    ''' leaves slot 1 with address "0" and both of its menu items hidden, while slot 2 shows A.
    ''' </summary>
    <Fact>
    Public Sub SpostaEdEliminaTengonoIMenuAllineati()
        Esegui(Sub()
                   Dim principale = Avvia("ModalitaUltimaStazione", "1", "Connessione", "0", "Elemento1", "A", "Indirizzo1", "12", "Elemento2", "B", "Indirizzo2", "15")
                   Quando(Of Global.TorveLin.frmPreferiti)(
                       Sub(preferiti)
                           preferiti.Button4.PerformClick()
                           ' Registered after Button4 and before Button2, since Button2's click is
                           ' the one that blocks on this confirmation.
                           Quando(Function(f) f.Text = "B", Sub(f) f.Controls.OfType(Of Button)().Single(Function(b) b.Text = "Yes").PerformClick())
                           preferiti.Button2.PerformClick()
                           preferiti.OK_Button.PerformClick()
                       End Sub)
                   ' The handler registered just above answers the frmPreferiti dialog that this
                   ' click opens and holds open until OK.
                   principale.OrganizzaToolStripMenuItem.PerformClick()
                   Assert.Equal("0", GetSetting("SmartTuner", "Preferiti", "Indirizzo1"))
                   Assert.Equal("A", GetSetting("SmartTuner", "Preferiti", "Elemento2"))
                   Assert.False(principale.Elemento1ToolStripMenuItem.Available Or principale.ToolStripMenuItem27.Available)
                   Assert.Equal("A", principale.ToolStripMenuItem28.Text)
                   Assert.True(principale.Elemento2ToolStripMenuItem.Available)
               End Sub)
    End Sub

End Class
