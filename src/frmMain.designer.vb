<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.NavigazioneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HomeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripSeparator
        Me.IndietroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AvantiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
        Me.AggiornaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator
        Me.ListaStazioniToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ScegliPerGenereToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripSeparator
        Me.VaiAllaStazioneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator
        Me.EsciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VisualizzaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RiduciNellareaDiNotificaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripSeparator
        Me.BarreDegliStrumentiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BarraDegliStrumentiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StazioniToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BarraDiStatoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripSeparator
        Me.NascondiMenuClassiciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripSeparator
        Me.ImpostazioniToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ExtraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SitiWebConsigliatiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewsQuotidianiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LaRepubblicaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IlCorriereDellaSeraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SkyTg24ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RaiNews24ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EconomiaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IlSole24OreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LaGazzettaDelloSportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MeteoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MeteoitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.GuidaTVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RaiitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MediasetitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.La7itToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MTVitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem33 = New System.Windows.Forms.ToolStripSeparator
        Me.DigitalSatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ElencoTelefonicoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PagineBiancheToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PagineGialleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GuidaTVDiSKYLifeitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripSeparator
        Me.ElencoSitiWebRadiofoniciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TelevisioneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.LaBachecaDiMilaZoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.RequisitiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RiavviaSmartTunerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SegnalaProblemiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VaiAlSitoDiMilaZoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripSeparator
        Me.InformazioniSuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PROVAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TESTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripIndietro = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripAvanti = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripHome = New System.Windows.Forms.ToolStripButton
        Me.ToolStripAggiorna = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripImpostazioni = New System.Windows.Forms.ToolStripButton
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusData = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar
        Me.ToolStripStatusOrario = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.PreferitiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OrganizzaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.separator = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem
        Me.Elemento1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Elemento2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Elemento3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Elemento4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Elemento5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton
        Me.VisualizzaTutteLeStazioniToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ScegliPerGenereToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.IndietroToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AvantiToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator
        Me.HomeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AggiornaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.ScegliPerGenereToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripSeparator
        Me.ImpostazioniToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SegnalaProblemaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripSeparator
        Me.VisualizzaMenùClassiciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.Areadinotifica = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MostraFinestraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NascondiFinestraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem27 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem28 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem29 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem30 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem31 = New System.Windows.Forms.ToolStripMenuItem
        Me.VaiA1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem32 = New System.Windows.Forms.ToolStripSeparator
        Me.ListaStazioni1ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ScegliPerGenereToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator
        Me.ImpostazioniToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripSeparator
        Me.EsciDaSmartTunerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TEST2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PROVA2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripMenuItem34 = New System.Windows.Forms.ToolStripSeparator
        Me.AltreSelezioniToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.Areadinotifica.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NavigazioneToolStripMenuItem, Me.VisualizzaToolStripMenuItem, Me.ExtraToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(306, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'NavigazioneToolStripMenuItem
        '
        Me.NavigazioneToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HomeToolStripMenuItem, Me.ToolStripMenuItem15, Me.IndietroToolStripMenuItem, Me.AvantiToolStripMenuItem, Me.ToolStripMenuItem2, Me.AggiornaToolStripMenuItem, Me.ToolStripMenuItem3, Me.ListaStazioniToolStripMenuItem, Me.ScegliPerGenereToolStripMenuItem2, Me.ToolStripMenuItem10, Me.VaiAllaStazioneToolStripMenuItem, Me.ToolStripMenuItem4, Me.EsciToolStripMenuItem})
        Me.NavigazioneToolStripMenuItem.Name = "NavigazioneToolStripMenuItem"
        Me.NavigazioneToolStripMenuItem.Size = New System.Drawing.Size(77, 20)
        Me.NavigazioneToolStripMenuItem.Text = "Navigazione"
        '
        'HomeToolStripMenuItem
        '
        Me.HomeToolStripMenuItem.Image = My.Resources.Resources.Casa
        Me.HomeToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HomeToolStripMenuItem.Name = "HomeToolStripMenuItem"
        Me.HomeToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.HomeToolStripMenuItem.Text = "Home"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(204, 6)
        '
        'IndietroToolStripMenuItem
        '
        Me.IndietroToolStripMenuItem.Image = My.Resources.Resources.Indietro
        Me.IndietroToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.IndietroToolStripMenuItem.Name = "IndietroToolStripMenuItem"
        Me.IndietroToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.IndietroToolStripMenuItem.Text = "Indietro"
        '
        'AvantiToolStripMenuItem
        '
        Me.AvantiToolStripMenuItem.Image = My.Resources.Resources.Avanti
        Me.AvantiToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AvantiToolStripMenuItem.Name = "AvantiToolStripMenuItem"
        Me.AvantiToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.AvantiToolStripMenuItem.Text = "Avanti"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(204, 6)
        '
        'AggiornaToolStripMenuItem
        '
        Me.AggiornaToolStripMenuItem.Image = My.Resources.Resources.Aggiorna
        Me.AggiornaToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AggiornaToolStripMenuItem.Name = "AggiornaToolStripMenuItem"
        Me.AggiornaToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.AggiornaToolStripMenuItem.Text = "Aggiorna"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(204, 6)
        '
        'ListaStazioniToolStripMenuItem
        '
        Me.ListaStazioniToolStripMenuItem.Image = My.Resources.Resources.lista
        Me.ListaStazioniToolStripMenuItem.Name = "ListaStazioniToolStripMenuItem"
        Me.ListaStazioniToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.ListaStazioniToolStripMenuItem.Text = "Visualizza tutte le stazioni"
        '
        'ScegliPerGenereToolStripMenuItem2
        '
        Me.ScegliPerGenereToolStripMenuItem2.Image = My.Resources.Resources.genere
        Me.ScegliPerGenereToolStripMenuItem2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ScegliPerGenereToolStripMenuItem2.Name = "ScegliPerGenereToolStripMenuItem2"
        Me.ScegliPerGenereToolStripMenuItem2.Size = New System.Drawing.Size(207, 22)
        Me.ScegliPerGenereToolStripMenuItem2.Text = "Scegli per genere"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(204, 6)
        '
        'VaiAllaStazioneToolStripMenuItem
        '
        Me.VaiAllaStazioneToolStripMenuItem.Name = "VaiAllaStazioneToolStripMenuItem"
        Me.VaiAllaStazioneToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.VaiAllaStazioneToolStripMenuItem.Text = "Vai a..."
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(204, 6)
        '
        'EsciToolStripMenuItem
        '
        Me.EsciToolStripMenuItem.Name = "EsciToolStripMenuItem"
        Me.EsciToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.EsciToolStripMenuItem.Text = "Esci"
        '
        'VisualizzaToolStripMenuItem
        '
        Me.VisualizzaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RiduciNellareaDiNotificaToolStripMenuItem, Me.ToolStripMenuItem12, Me.BarreDegliStrumentiToolStripMenuItem, Me.ToolStripMenuItem14, Me.ImpostazioniToolStripMenuItem1})
        Me.VisualizzaToolStripMenuItem.Name = "VisualizzaToolStripMenuItem"
        Me.VisualizzaToolStripMenuItem.Size = New System.Drawing.Size(64, 20)
        Me.VisualizzaToolStripMenuItem.Text = "Visualizza"
        '
        'RiduciNellareaDiNotificaToolStripMenuItem
        '
        Me.RiduciNellareaDiNotificaToolStripMenuItem.Image = My.Resources.Resources.minimizza2
        Me.RiduciNellareaDiNotificaToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.RiduciNellareaDiNotificaToolStripMenuItem.Name = "RiduciNellareaDiNotificaToolStripMenuItem"
        Me.RiduciNellareaDiNotificaToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.RiduciNellareaDiNotificaToolStripMenuItem.Text = "Riduci nell'area di notifica"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(202, 6)
        '
        'BarreDegliStrumentiToolStripMenuItem
        '
        Me.BarreDegliStrumentiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BarraDegliStrumentiToolStripMenuItem, Me.StazioniToolStripMenuItem, Me.BarraDiStatoToolStripMenuItem, Me.ToolStripMenuItem17, Me.NascondiMenuClassiciToolStripMenuItem})
        Me.BarreDegliStrumentiToolStripMenuItem.Name = "BarreDegliStrumentiToolStripMenuItem"
        Me.BarreDegliStrumentiToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.BarreDegliStrumentiToolStripMenuItem.Text = "Barre degli strumenti"
        '
        'BarraDegliStrumentiToolStripMenuItem
        '
        Me.BarraDegliStrumentiToolStripMenuItem.Name = "BarraDegliStrumentiToolStripMenuItem"
        Me.BarraDegliStrumentiToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.BarraDegliStrumentiToolStripMenuItem.Text = "Navigazione"
        '
        'StazioniToolStripMenuItem
        '
        Me.StazioniToolStripMenuItem.Name = "StazioniToolStripMenuItem"
        Me.StazioniToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.StazioniToolStripMenuItem.Text = "Stazioni"
        '
        'BarraDiStatoToolStripMenuItem
        '
        Me.BarraDiStatoToolStripMenuItem.Name = "BarraDiStatoToolStripMenuItem"
        Me.BarraDiStatoToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.BarraDiStatoToolStripMenuItem.Text = "Barra di stato"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(191, 6)
        '
        'NascondiMenuClassiciToolStripMenuItem
        '
        Me.NascondiMenuClassiciToolStripMenuItem.Image = My.Resources.Resources.icona_menu
        Me.NascondiMenuClassiciToolStripMenuItem.Name = "NascondiMenuClassiciToolStripMenuItem"
        Me.NascondiMenuClassiciToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.NascondiMenuClassiciToolStripMenuItem.Text = "Nascondi Menu Classici"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(202, 6)
        '
        'ImpostazioniToolStripMenuItem1
        '
        Me.ImpostazioniToolStripMenuItem1.Image = My.Resources.Resources.impostazioni1
        Me.ImpostazioniToolStripMenuItem1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImpostazioniToolStripMenuItem1.Name = "ImpostazioniToolStripMenuItem1"
        Me.ImpostazioniToolStripMenuItem1.Size = New System.Drawing.Size(205, 22)
        Me.ImpostazioniToolStripMenuItem1.Text = "Impostazioni"
        '
        'ExtraToolStripMenuItem
        '
        Me.ExtraToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SitiWebConsigliatiToolStripMenuItem, Me.GuidaTVDiSKYLifeitToolStripMenuItem, Me.ToolStripMenuItem23, Me.ElencoSitiWebRadiofoniciToolStripMenuItem, Me.TelevisioneToolStripMenuItem, Me.ToolStripSeparator9, Me.LaBachecaDiMilaZoToolStripMenuItem})
        Me.ExtraToolStripMenuItem.Name = "ExtraToolStripMenuItem"
        Me.ExtraToolStripMenuItem.Size = New System.Drawing.Size(45, 20)
        Me.ExtraToolStripMenuItem.Text = "Extra"
        Me.ExtraToolStripMenuItem.Visible = False
        '
        'SitiWebConsigliatiToolStripMenuItem
        '
        Me.SitiWebConsigliatiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewsQuotidianiToolStripMenuItem, Me.EconomiaToolStripMenuItem, Me.SportToolStripMenuItem, Me.MeteoToolStripMenuItem, Me.ToolStripSeparator8, Me.GuidaTVToolStripMenuItem, Me.ToolStripSeparator4, Me.ElencoTelefonicoToolStripMenuItem})
        Me.SitiWebConsigliatiToolStripMenuItem.Name = "SitiWebConsigliatiToolStripMenuItem"
        Me.SitiWebConsigliatiToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.SitiWebConsigliatiToolStripMenuItem.Text = "Siti Web Consigliati"
        '
        'NewsQuotidianiToolStripMenuItem
        '
        Me.NewsQuotidianiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LaRepubblicaToolStripMenuItem, Me.IlCorriereDellaSeraToolStripMenuItem, Me.SkyTg24ToolStripMenuItem, Me.RaiNews24ToolStripMenuItem})
        Me.NewsQuotidianiToolStripMenuItem.Name = "NewsQuotidianiToolStripMenuItem"
        Me.NewsQuotidianiToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.NewsQuotidianiToolStripMenuItem.Text = "News e Quotidiani"
        '
        'LaRepubblicaToolStripMenuItem
        '
        Me.LaRepubblicaToolStripMenuItem.Name = "LaRepubblicaToolStripMenuItem"
        Me.LaRepubblicaToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.LaRepubblicaToolStripMenuItem.Text = "La Repubblica"
        '
        'IlCorriereDellaSeraToolStripMenuItem
        '
        Me.IlCorriereDellaSeraToolStripMenuItem.Name = "IlCorriereDellaSeraToolStripMenuItem"
        Me.IlCorriereDellaSeraToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.IlCorriereDellaSeraToolStripMenuItem.Text = "Il Corriere della Sera"
        '
        'SkyTg24ToolStripMenuItem
        '
        Me.SkyTg24ToolStripMenuItem.Name = "SkyTg24ToolStripMenuItem"
        Me.SkyTg24ToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.SkyTg24ToolStripMenuItem.Text = "Sky Tg24"
        '
        'RaiNews24ToolStripMenuItem
        '
        Me.RaiNews24ToolStripMenuItem.Name = "RaiNews24ToolStripMenuItem"
        Me.RaiNews24ToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.RaiNews24ToolStripMenuItem.Text = "Rai News 24"
        '
        'EconomiaToolStripMenuItem
        '
        Me.EconomiaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IlSole24OreToolStripMenuItem})
        Me.EconomiaToolStripMenuItem.Name = "EconomiaToolStripMenuItem"
        Me.EconomiaToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.EconomiaToolStripMenuItem.Text = "Economia"
        '
        'IlSole24OreToolStripMenuItem
        '
        Me.IlSole24OreToolStripMenuItem.Name = "IlSole24OreToolStripMenuItem"
        Me.IlSole24OreToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.IlSole24OreToolStripMenuItem.Text = "Il Sole 24 Ore"
        '
        'SportToolStripMenuItem
        '
        Me.SportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LaGazzettaDelloSportToolStripMenuItem})
        Me.SportToolStripMenuItem.Enabled = False
        Me.SportToolStripMenuItem.Name = "SportToolStripMenuItem"
        Me.SportToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.SportToolStripMenuItem.Text = "Sport"
        '
        'LaGazzettaDelloSportToolStripMenuItem
        '
        Me.LaGazzettaDelloSportToolStripMenuItem.Name = "LaGazzettaDelloSportToolStripMenuItem"
        Me.LaGazzettaDelloSportToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.LaGazzettaDelloSportToolStripMenuItem.Text = "La Gazzetta dello Sport"
        '
        'MeteoToolStripMenuItem
        '
        Me.MeteoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MeteoitToolStripMenuItem})
        Me.MeteoToolStripMenuItem.Name = "MeteoToolStripMenuItem"
        Me.MeteoToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.MeteoToolStripMenuItem.Text = "Meteo"
        '
        'MeteoitToolStripMenuItem
        '
        Me.MeteoitToolStripMenuItem.Name = "MeteoitToolStripMenuItem"
        Me.MeteoitToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.MeteoitToolStripMenuItem.Text = "Meteo.it"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(168, 6)
        '
        'GuidaTVToolStripMenuItem
        '
        Me.GuidaTVToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RaiitToolStripMenuItem, Me.MediasetitToolStripMenuItem, Me.La7itToolStripMenuItem, Me.MTVitToolStripMenuItem, Me.ToolStripMenuItem33, Me.DigitalSatToolStripMenuItem})
        Me.GuidaTVToolStripMenuItem.Name = "GuidaTVToolStripMenuItem"
        Me.GuidaTVToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.GuidaTVToolStripMenuItem.Text = "Siti TV"
        '
        'RaiitToolStripMenuItem
        '
        Me.RaiitToolStripMenuItem.Name = "RaiitToolStripMenuItem"
        Me.RaiitToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.RaiitToolStripMenuItem.Text = "Rai.it"
        '
        'MediasetitToolStripMenuItem
        '
        Me.MediasetitToolStripMenuItem.Name = "MediasetitToolStripMenuItem"
        Me.MediasetitToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.MediasetitToolStripMenuItem.Text = "Mediaset.it"
        '
        'La7itToolStripMenuItem
        '
        Me.La7itToolStripMenuItem.Name = "La7itToolStripMenuItem"
        Me.La7itToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.La7itToolStripMenuItem.Text = "La7.it"
        '
        'MTVitToolStripMenuItem
        '
        Me.MTVitToolStripMenuItem.Name = "MTVitToolStripMenuItem"
        Me.MTVitToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.MTVitToolStripMenuItem.Text = "MTV.it"
        '
        'ToolStripMenuItem33
        '
        Me.ToolStripMenuItem33.Name = "ToolStripMenuItem33"
        Me.ToolStripMenuItem33.Size = New System.Drawing.Size(135, 6)
        '
        'DigitalSatToolStripMenuItem
        '
        Me.DigitalSatToolStripMenuItem.Name = "DigitalSatToolStripMenuItem"
        Me.DigitalSatToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.DigitalSatToolStripMenuItem.Text = "Digital-Sat"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(168, 6)
        '
        'ElencoTelefonicoToolStripMenuItem
        '
        Me.ElencoTelefonicoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PagineBiancheToolStripMenuItem, Me.PagineGialleToolStripMenuItem})
        Me.ElencoTelefonicoToolStripMenuItem.Name = "ElencoTelefonicoToolStripMenuItem"
        Me.ElencoTelefonicoToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.ElencoTelefonicoToolStripMenuItem.Text = "Elenco Telefonico"
        '
        'PagineBiancheToolStripMenuItem
        '
        Me.PagineBiancheToolStripMenuItem.Name = "PagineBiancheToolStripMenuItem"
        Me.PagineBiancheToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.PagineBiancheToolStripMenuItem.Text = "Pagine Bianche"
        '
        'PagineGialleToolStripMenuItem
        '
        Me.PagineGialleToolStripMenuItem.Name = "PagineGialleToolStripMenuItem"
        Me.PagineGialleToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.PagineGialleToolStripMenuItem.Text = "Pagine Gialle"
        '
        'GuidaTVDiSKYLifeitToolStripMenuItem
        '
        Me.GuidaTVDiSKYLifeitToolStripMenuItem.Name = "GuidaTVDiSKYLifeitToolStripMenuItem"
        Me.GuidaTVDiSKYLifeitToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.GuidaTVDiSKYLifeitToolStripMenuItem.Text = "Guida TV di SKYLife.it"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(208, 6)
        '
        'ElencoSitiWebRadiofoniciToolStripMenuItem
        '
        Me.ElencoSitiWebRadiofoniciToolStripMenuItem.Name = "ElencoSitiWebRadiofoniciToolStripMenuItem"
        Me.ElencoSitiWebRadiofoniciToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.ElencoSitiWebRadiofoniciToolStripMenuItem.Text = "Elenco siti web radiofonici"
        '
        'TelevisioneToolStripMenuItem
        '
        Me.TelevisioneToolStripMenuItem.Name = "TelevisioneToolStripMenuItem"
        Me.TelevisioneToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.TelevisioneToolStripMenuItem.Text = "Live Internet TV"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(208, 6)
        '
        'LaBachecaDiMilaZoToolStripMenuItem
        '
        Me.LaBachecaDiMilaZoToolStripMenuItem.Name = "LaBachecaDiMilaZoToolStripMenuItem"
        Me.LaBachecaDiMilaZoToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.LaBachecaDiMilaZoToolStripMenuItem.Text = "Risorse Multimediali in rete"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RequisitiToolStripMenuItem, Me.RiavviaSmartTunerToolStripMenuItem, Me.SegnalaProblemiToolStripMenuItem, Me.VaiAlSitoDiMilaZoToolStripMenuItem, Me.ToolStripMenuItem8, Me.InformazioniSuToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(24, 20)
        Me.ToolStripMenuItem1.Text = "?"
        '
        'RequisitiToolStripMenuItem
        '
        Me.RequisitiToolStripMenuItem.Name = "RequisitiToolStripMenuItem"
        Me.RequisitiToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.RequisitiToolStripMenuItem.Text = "Requisiti"
        '
        'RiavviaSmartTunerToolStripMenuItem
        '
        Me.RiavviaSmartTunerToolStripMenuItem.Name = "RiavviaSmartTunerToolStripMenuItem"
        Me.RiavviaSmartTunerToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.RiavviaSmartTunerToolStripMenuItem.Text = "Riavvia SmartTuner"
        Me.RiavviaSmartTunerToolStripMenuItem.Visible = False
        '
        'SegnalaProblemiToolStripMenuItem
        '
        Me.SegnalaProblemiToolStripMenuItem.Image = My.Resources.Resources.Attenzione
        Me.SegnalaProblemiToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.White
        Me.SegnalaProblemiToolStripMenuItem.Name = "SegnalaProblemiToolStripMenuItem"
        Me.SegnalaProblemiToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.SegnalaProblemiToolStripMenuItem.Text = "Segnala problemi via e-mail"
        '
        'VaiAlSitoDiMilaZoToolStripMenuItem
        '
        Me.VaiAlSitoDiMilaZoToolStripMenuItem.Name = "VaiAlSitoDiMilaZoToolStripMenuItem"
        Me.VaiAlSitoDiMilaZoToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.VaiAlSitoDiMilaZoToolStripMenuItem.Text = "Vai al sito di WebRadio Live"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(212, 6)
        '
        'InformazioniSuToolStripMenuItem
        '
        Me.InformazioniSuToolStripMenuItem.Name = "InformazioniSuToolStripMenuItem"
        Me.InformazioniSuToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.InformazioniSuToolStripMenuItem.Text = "Informazioni su..."
        '
        'PROVAToolStripMenuItem
        '
        Me.PROVAToolStripMenuItem.Name = "PROVAToolStripMenuItem"
        Me.PROVAToolStripMenuItem.Size = New System.Drawing.Size(53, 20)
        Me.PROVAToolStripMenuItem.Text = "PROVA"
        '
        'TESTToolStripMenuItem
        '
        Me.TESTToolStripMenuItem.Name = "TESTToolStripMenuItem"
        Me.TESTToolStripMenuItem.Size = New System.Drawing.Size(43, 20)
        Me.TESTToolStripMenuItem.Text = "TEST"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripIndietro, Me.ToolStripAvanti, Me.ToolStripSeparator1, Me.ToolStripHome, Me.ToolStripAggiorna, Me.ToolStripSeparator3, Me.ToolStripImpostazioni})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.ToolStrip1.Size = New System.Drawing.Size(306, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripIndietro
        '
        Me.ToolStripIndietro.Image = My.Resources.Resources.Indietro
        Me.ToolStripIndietro.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.ToolStripIndietro.Name = "ToolStripIndietro"
        Me.ToolStripIndietro.Size = New System.Drawing.Size(61, 22)
        Me.ToolStripIndietro.Text = "Indietro"
        '
        'ToolStripAvanti
        '
        Me.ToolStripAvanti.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripAvanti.Image = My.Resources.Resources.Avanti
        Me.ToolStripAvanti.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripAvanti.Name = "ToolStripAvanti"
        Me.ToolStripAvanti.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripAvanti.Text = "Avanti"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripHome
        '
        Me.ToolStripHome.Image = My.Resources.Resources.Casa
        Me.ToolStripHome.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripHome.Name = "ToolStripHome"
        Me.ToolStripHome.Size = New System.Drawing.Size(54, 22)
        Me.ToolStripHome.Text = "Home"
        '
        'ToolStripAggiorna
        '
        Me.ToolStripAggiorna.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripAggiorna.Image = My.Resources.Resources.Aggiorna
        Me.ToolStripAggiorna.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripAggiorna.Name = "ToolStripAggiorna"
        Me.ToolStripAggiorna.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripAggiorna.Text = "Aggiorna"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripImpostazioni
        '
        Me.ToolStripImpostazioni.Image = My.Resources.Resources.impostazioni1
        Me.ToolStripImpostazioni.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripImpostazioni.Name = "ToolStripImpostazioni"
        Me.ToolStripImpostazioni.Size = New System.Drawing.Size(87, 22)
        Me.ToolStripImpostazioni.Text = "Impostazioni"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusData, Me.ToolStripProgressBar1, Me.ToolStripStatusOrario})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 361)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(306, 22)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 0
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusData
        '
        Me.ToolStripStatusData.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusData.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.ToolStripStatusData.Name = "ToolStripStatusData"
        Me.ToolStripStatusData.Size = New System.Drawing.Size(210, 17)
        Me.ToolStripStatusData.Spring = True
        Me.ToolStripStatusData.Text = "Data"
        Me.ToolStripStatusData.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(50, 16)
        '
        'ToolStripStatusOrario
        '
        Me.ToolStripStatusOrario.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusOrario.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.ToolStripStatusOrario.Name = "ToolStripStatusOrario"
        Me.ToolStripStatusOrario.Size = New System.Drawing.Size(29, 17)
        Me.ToolStripStatusOrario.Text = "Ora"
        '
        'ToolStrip2
        '
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.ToolStripTextBox1, Me.ToolStripButton2, Me.ToolStripSeparator2, Me.PreferitiToolStripMenuItem, Me.ToolStripSeparator5, Me.ToolStripDropDownButton1, Me.ToolStripButton4})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 336)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.ToolStrip2.Size = New System.Drawing.Size(306, 25)
        Me.ToolStrip2.TabIndex = 0
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripLabel1.Text = "N°:"
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(25, 25)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = My.Resources.Resources.vaia
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(41, 22)
        Me.ToolStripButton2.Text = "Vai"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'PreferitiToolStripMenuItem
        '
        Me.PreferitiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OrganizzaToolStripMenuItem, Me.separator, Me.ToolStripMenuItem22, Me.Elemento1ToolStripMenuItem, Me.Elemento2ToolStripMenuItem, Me.Elemento3ToolStripMenuItem, Me.Elemento4ToolStripMenuItem, Me.Elemento5ToolStripMenuItem})
        Me.PreferitiToolStripMenuItem.Image = My.Resources.Resources.preferito3
        Me.PreferitiToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PreferitiToolStripMenuItem.Margin = New System.Windows.Forms.Padding(0, 1, 0, 2)
        Me.PreferitiToolStripMenuItem.Name = "PreferitiToolStripMenuItem"
        Me.PreferitiToolStripMenuItem.Padding = New System.Windows.Forms.Padding(0)
        Me.PreferitiToolStripMenuItem.Size = New System.Drawing.Size(65, 22)
        Me.PreferitiToolStripMenuItem.Text = "Preferiti"
        '
        'OrganizzaToolStripMenuItem
        '
        Me.OrganizzaToolStripMenuItem.Name = "OrganizzaToolStripMenuItem"
        Me.OrganizzaToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.OrganizzaToolStripMenuItem.Text = "Organizza"
        '
        'separator
        '
        Me.separator.Name = "separator"
        Me.separator.Size = New System.Drawing.Size(225, 6)
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.Enabled = False
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(228, 22)
        Me.ToolStripMenuItem22.Text = "Nessun preferito memorizzato"
        '
        'Elemento1ToolStripMenuItem
        '
        Me.Elemento1ToolStripMenuItem.Image = My.Resources.Resources.pagina
        Me.Elemento1ToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.White
        Me.Elemento1ToolStripMenuItem.Name = "Elemento1ToolStripMenuItem"
        Me.Elemento1ToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.Elemento1ToolStripMenuItem.Text = "Elemento1"
        '
        'Elemento2ToolStripMenuItem
        '
        Me.Elemento2ToolStripMenuItem.Image = My.Resources.Resources.pagina
        Me.Elemento2ToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.White
        Me.Elemento2ToolStripMenuItem.Name = "Elemento2ToolStripMenuItem"
        Me.Elemento2ToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.Elemento2ToolStripMenuItem.Text = "Elemento2"
        '
        'Elemento3ToolStripMenuItem
        '
        Me.Elemento3ToolStripMenuItem.Image = My.Resources.Resources.pagina
        Me.Elemento3ToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.White
        Me.Elemento3ToolStripMenuItem.Name = "Elemento3ToolStripMenuItem"
        Me.Elemento3ToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.Elemento3ToolStripMenuItem.Text = "Elemento3"
        '
        'Elemento4ToolStripMenuItem
        '
        Me.Elemento4ToolStripMenuItem.Image = My.Resources.Resources.pagina
        Me.Elemento4ToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.White
        Me.Elemento4ToolStripMenuItem.Name = "Elemento4ToolStripMenuItem"
        Me.Elemento4ToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.Elemento4ToolStripMenuItem.Text = "Elemento4"
        '
        'Elemento5ToolStripMenuItem
        '
        Me.Elemento5ToolStripMenuItem.Image = My.Resources.Resources.pagina
        Me.Elemento5ToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.White
        Me.Elemento5ToolStripMenuItem.Name = "Elemento5ToolStripMenuItem"
        Me.Elemento5ToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.Elemento5ToolStripMenuItem.Text = "Elemento5"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VisualizzaTutteLeStazioniToolStripMenuItem, Me.ScegliPerGenereToolStripMenuItem1, Me.ToolStripMenuItem34, Me.AltreSelezioniToolStripMenuItem})
        Me.ToolStripDropDownButton1.Image = CType(resources.GetObject("ToolStripDropDownButton1.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(69, 22)
        Me.ToolStripDropDownButton1.Text = "Stazioni..."
        '
        'VisualizzaTutteLeStazioniToolStripMenuItem
        '
        Me.VisualizzaTutteLeStazioniToolStripMenuItem.Image = My.Resources.Resources.lista
        Me.VisualizzaTutteLeStazioniToolStripMenuItem.Name = "VisualizzaTutteLeStazioniToolStripMenuItem"
        Me.VisualizzaTutteLeStazioniToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.VisualizzaTutteLeStazioniToolStripMenuItem.Text = "Visualizza tutte le stazioni"
        '
        'ScegliPerGenereToolStripMenuItem1
        '
        Me.ScegliPerGenereToolStripMenuItem1.Image = My.Resources.Resources.genere
        Me.ScegliPerGenereToolStripMenuItem1.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.ScegliPerGenereToolStripMenuItem1.Name = "ScegliPerGenereToolStripMenuItem1"
        Me.ScegliPerGenereToolStripMenuItem1.Size = New System.Drawing.Size(207, 22)
        Me.ScegliPerGenereToolStripMenuItem1.Text = "Scegli per genere"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = My.Resources.Resources.minimizza2
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Margin = New System.Windows.Forms.Padding(0, 1, 1, 2)
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "Nascondi Finestra"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.IsWebBrowserContextMenuEnabled = False
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 49)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScrollBarsEnabled = False
        Me.WebBrowser1.Size = New System.Drawing.Size(306, 287)
        Me.WebBrowser1.TabIndex = 2
        Me.WebBrowser1.Url = New System.Uri("about:blank", System.UriKind.Absolute)
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IndietroToolStripMenuItem1, Me.AvantiToolStripMenuItem1, Me.ToolStripMenuItem5, Me.HomeToolStripMenuItem1, Me.AggiornaToolStripMenuItem1, Me.ToolStripMenuItem6, Me.ToolStripMenuItem9, Me.ScegliPerGenereToolStripMenuItem, Me.ToolStripMenuItem16, Me.ImpostazioniToolStripMenuItem, Me.SegnalaProblemaToolStripMenuItem, Me.ToolStripMenuItem21, Me.VisualizzaMenùClassiciToolStripMenuItem, Me.ToolStripMenuItem18, Me.ToolStripMenuItem13})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(208, 254)
        '
        'IndietroToolStripMenuItem1
        '
        Me.IndietroToolStripMenuItem1.Image = My.Resources.Resources.Indietro
        Me.IndietroToolStripMenuItem1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.IndietroToolStripMenuItem1.Name = "IndietroToolStripMenuItem1"
        Me.IndietroToolStripMenuItem1.Size = New System.Drawing.Size(207, 22)
        Me.IndietroToolStripMenuItem1.Text = "Indietro"
        '
        'AvantiToolStripMenuItem1
        '
        Me.AvantiToolStripMenuItem1.Image = My.Resources.Resources.Avanti
        Me.AvantiToolStripMenuItem1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AvantiToolStripMenuItem1.Name = "AvantiToolStripMenuItem1"
        Me.AvantiToolStripMenuItem1.Size = New System.Drawing.Size(207, 22)
        Me.AvantiToolStripMenuItem1.Text = "Avanti"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(204, 6)
        '
        'HomeToolStripMenuItem1
        '
        Me.HomeToolStripMenuItem1.Image = My.Resources.Resources.Casa
        Me.HomeToolStripMenuItem1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HomeToolStripMenuItem1.Name = "HomeToolStripMenuItem1"
        Me.HomeToolStripMenuItem1.Size = New System.Drawing.Size(207, 22)
        Me.HomeToolStripMenuItem1.Text = "Home"
        '
        'AggiornaToolStripMenuItem1
        '
        Me.AggiornaToolStripMenuItem1.Image = My.Resources.Resources.Aggiorna
        Me.AggiornaToolStripMenuItem1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AggiornaToolStripMenuItem1.Name = "AggiornaToolStripMenuItem1"
        Me.AggiornaToolStripMenuItem1.Size = New System.Drawing.Size(207, 22)
        Me.AggiornaToolStripMenuItem1.Text = "Aggiorna"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(204, 6)
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Image = My.Resources.Resources.lista
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(207, 22)
        Me.ToolStripMenuItem9.Text = "Visualizza tutte le stazioni"
        '
        'ScegliPerGenereToolStripMenuItem
        '
        Me.ScegliPerGenereToolStripMenuItem.Image = My.Resources.Resources.genere
        Me.ScegliPerGenereToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.ScegliPerGenereToolStripMenuItem.Name = "ScegliPerGenereToolStripMenuItem"
        Me.ScegliPerGenereToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.ScegliPerGenereToolStripMenuItem.Text = "Scegli per genere"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(204, 6)
        '
        'ImpostazioniToolStripMenuItem
        '
        Me.ImpostazioniToolStripMenuItem.Image = My.Resources.Resources.impostazioni1
        Me.ImpostazioniToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImpostazioniToolStripMenuItem.Name = "ImpostazioniToolStripMenuItem"
        Me.ImpostazioniToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.ImpostazioniToolStripMenuItem.Text = "Impostazioni"
        '
        'SegnalaProblemaToolStripMenuItem
        '
        Me.SegnalaProblemaToolStripMenuItem.Name = "SegnalaProblemaToolStripMenuItem"
        Me.SegnalaProblemaToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.SegnalaProblemaToolStripMenuItem.Text = "Segnalazioni..."
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(204, 6)
        '
        'VisualizzaMenùClassiciToolStripMenuItem
        '
        Me.VisualizzaMenùClassiciToolStripMenuItem.Image = My.Resources.Resources.icona_menu
        Me.VisualizzaMenùClassiciToolStripMenuItem.Name = "VisualizzaMenùClassiciToolStripMenuItem"
        Me.VisualizzaMenùClassiciToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.VisualizzaMenùClassiciToolStripMenuItem.Text = "Visualizza Menù Classici"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(204, 6)
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(207, 22)
        Me.ToolStripMenuItem13.Text = "Esci da SmartTuner"
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.Areadinotifica
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "NotifyIcon1"
        Me.NotifyIcon1.Visible = True
        '
        'Areadinotifica
        '
        Me.Areadinotifica.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MostraFinestraToolStripMenuItem, Me.NascondiFinestraToolStripMenuItem, Me.ToolStripMenuItem20, Me.ToolStripMenuItem11, Me.ToolStripSeparator7, Me.ToolStripMenuItem24, Me.VaiA1ToolStripMenuItem, Me.ToolStripMenuItem32, Me.ListaStazioni1ToolStripMenuItem1, Me.ScegliPerGenereToolStripMenuItem3, Me.ToolStripMenuItem7, Me.ImpostazioniToolStripMenuItem2, Me.ToolStripMenuItem19, Me.EsciDaSmartTunerToolStripMenuItem})
        Me.Areadinotifica.Name = "ContextMenuStrip2"
        Me.Areadinotifica.Size = New System.Drawing.Size(208, 235)
        '
        'MostraFinestraToolStripMenuItem
        '
        Me.MostraFinestraToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MostraFinestraToolStripMenuItem.Name = "MostraFinestraToolStripMenuItem"
        Me.MostraFinestraToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.MostraFinestraToolStripMenuItem.Text = "Mostra finestra"
        '
        'NascondiFinestraToolStripMenuItem
        '
        Me.NascondiFinestraToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NascondiFinestraToolStripMenuItem.Name = "NascondiFinestraToolStripMenuItem"
        Me.NascondiFinestraToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.NascondiFinestraToolStripMenuItem.Text = "Nascondi Finestra"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(204, 6)
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Image = My.Resources.Resources.Casa
        Me.ToolStripMenuItem11.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(207, 22)
        Me.ToolStripMenuItem11.Text = "Home"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(204, 6)
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem25, Me.ToolStripSeparator6, Me.ToolStripMenuItem26, Me.ToolStripMenuItem27, Me.ToolStripMenuItem28, Me.ToolStripMenuItem29, Me.ToolStripMenuItem30, Me.ToolStripMenuItem31})
        Me.ToolStripMenuItem24.Image = My.Resources.Resources.preferito3
        Me.ToolStripMenuItem24.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuItem24.Margin = New System.Windows.Forms.Padding(0, 1, 0, 2)
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(207, 22)
        Me.ToolStripMenuItem24.Text = "Preferiti"
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(228, 22)
        Me.ToolStripMenuItem25.Text = "Organizza"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(225, 6)
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.Enabled = False
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Size = New System.Drawing.Size(228, 22)
        Me.ToolStripMenuItem26.Text = "Nessun preferito memorizzato"
        '
        'ToolStripMenuItem27
        '
        Me.ToolStripMenuItem27.Image = My.Resources.Resources.pagina
        Me.ToolStripMenuItem27.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        Me.ToolStripMenuItem27.Size = New System.Drawing.Size(228, 22)
        Me.ToolStripMenuItem27.Text = "Elemento1"
        '
        'ToolStripMenuItem28
        '
        Me.ToolStripMenuItem28.Image = My.Resources.Resources.pagina
        Me.ToolStripMenuItem28.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        Me.ToolStripMenuItem28.Size = New System.Drawing.Size(228, 22)
        Me.ToolStripMenuItem28.Text = "Elemento2"
        '
        'ToolStripMenuItem29
        '
        Me.ToolStripMenuItem29.Image = My.Resources.Resources.pagina
        Me.ToolStripMenuItem29.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        Me.ToolStripMenuItem29.Size = New System.Drawing.Size(228, 22)
        Me.ToolStripMenuItem29.Text = "Elemento3"
        '
        'ToolStripMenuItem30
        '
        Me.ToolStripMenuItem30.Image = My.Resources.Resources.pagina
        Me.ToolStripMenuItem30.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripMenuItem30.Name = "ToolStripMenuItem30"
        Me.ToolStripMenuItem30.Size = New System.Drawing.Size(228, 22)
        Me.ToolStripMenuItem30.Text = "Elemento4"
        '
        'ToolStripMenuItem31
        '
        Me.ToolStripMenuItem31.Image = My.Resources.Resources.pagina
        Me.ToolStripMenuItem31.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripMenuItem31.Name = "ToolStripMenuItem31"
        Me.ToolStripMenuItem31.Size = New System.Drawing.Size(228, 22)
        Me.ToolStripMenuItem31.Text = "Elemento5"
        '
        'VaiA1ToolStripMenuItem
        '
        Me.VaiA1ToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.VaiA1ToolStripMenuItem.Name = "VaiA1ToolStripMenuItem"
        Me.VaiA1ToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.VaiA1ToolStripMenuItem.Text = "Vai a..."
        '
        'ToolStripMenuItem32
        '
        Me.ToolStripMenuItem32.Name = "ToolStripMenuItem32"
        Me.ToolStripMenuItem32.Size = New System.Drawing.Size(204, 6)
        '
        'ListaStazioni1ToolStripMenuItem1
        '
        Me.ListaStazioni1ToolStripMenuItem1.Image = My.Resources.Resources.lista
        Me.ListaStazioni1ToolStripMenuItem1.Name = "ListaStazioni1ToolStripMenuItem1"
        Me.ListaStazioni1ToolStripMenuItem1.Size = New System.Drawing.Size(207, 22)
        Me.ListaStazioni1ToolStripMenuItem1.Text = "Visualizza tutte le stazioni"
        '
        'ScegliPerGenereToolStripMenuItem3
        '
        Me.ScegliPerGenereToolStripMenuItem3.Image = My.Resources.Resources.genere
        Me.ScegliPerGenereToolStripMenuItem3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ScegliPerGenereToolStripMenuItem3.Name = "ScegliPerGenereToolStripMenuItem3"
        Me.ScegliPerGenereToolStripMenuItem3.Size = New System.Drawing.Size(207, 22)
        Me.ScegliPerGenereToolStripMenuItem3.Text = "Scegli per genere"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(204, 6)
        '
        'ImpostazioniToolStripMenuItem2
        '
        Me.ImpostazioniToolStripMenuItem2.Image = My.Resources.Resources.impostazioni1
        Me.ImpostazioniToolStripMenuItem2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImpostazioniToolStripMenuItem2.Name = "ImpostazioniToolStripMenuItem2"
        Me.ImpostazioniToolStripMenuItem2.Size = New System.Drawing.Size(207, 22)
        Me.ImpostazioniToolStripMenuItem2.Text = "Impostazioni"
        Me.ImpostazioniToolStripMenuItem2.Visible = False
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(204, 6)
        Me.ToolStripMenuItem19.Visible = False
        '
        'EsciDaSmartTunerToolStripMenuItem
        '
        Me.EsciDaSmartTunerToolStripMenuItem.Name = "EsciDaSmartTunerToolStripMenuItem"
        Me.EsciDaSmartTunerToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.EsciDaSmartTunerToolStripMenuItem.Text = "Esci da SmartTuner"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'TEST2ToolStripMenuItem
        '
        Me.TEST2ToolStripMenuItem.Name = "TEST2ToolStripMenuItem"
        Me.TEST2ToolStripMenuItem.Size = New System.Drawing.Size(49, 20)
        Me.TEST2ToolStripMenuItem.Text = "TEST2"
        '
        'PROVA2ToolStripMenuItem
        '
        Me.PROVA2ToolStripMenuItem.Name = "PROVA2ToolStripMenuItem"
        Me.PROVA2ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.PROVA2ToolStripMenuItem.Text = "PROVA2"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        '
        'ToolStripMenuItem34
        '
        Me.ToolStripMenuItem34.Name = "ToolStripMenuItem34"
        Me.ToolStripMenuItem34.Size = New System.Drawing.Size(204, 6)
        '
        'AltreSelezioniToolStripMenuItem
        '
        Me.AltreSelezioniToolStripMenuItem.Name = "AltreSelezioniToolStripMenuItem"
        Me.AltreSelezioniToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.AltreSelezioniToolStripMenuItem.Text = "Altre selezioni..."
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(306, 383)
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.ToolStrip2)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "WebRadio Live SmartTuner"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Areadinotifica.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DigitalSatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EconomiaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ElencoSitiWebRadiofoniciToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ElencoTelefonicoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GuidaTVDiSKYLifeitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GuidaTVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IlCorriereDellaSeraToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IlSole24OreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImpostazioniToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents La7itToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LaGazzettaDelloSportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LaRepubblicaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MTVitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MediasetitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MeteoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MeteoitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewsQuotidianiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PROVA2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PROVAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PagineBiancheToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PagineGialleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RaiNews24ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RaiitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ScegliPerGenereToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SegnalaProblemaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SegnalaProblemiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SitiWebConsigliatiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SkyTg24ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TEST2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripMenuItem19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem24 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem26 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem27 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem28 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem29 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem30 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem31 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem33 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
End Class
