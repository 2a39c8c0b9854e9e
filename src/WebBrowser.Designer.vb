<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WebBrowser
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
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripIndietro = New System.Windows.Forms.ToolStripButton
        Me.ToolStripAvanti = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripAggiorna = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripHome = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.IndietroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AvantiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripSeparator
        Me.AggiornaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AllowMerge = False
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripIndietro, Me.ToolStripAvanti, Me.ToolStripSeparator1, Me.ToolStripAggiorna, Me.ToolStripSeparator2, Me.ToolStripHome, Me.ToolStripSeparator3, Me.ToolStripButton1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(526, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripIndietro
        '
        Me.ToolStripIndietro.Image = My.Resources.Resources.Indietro
        Me.ToolStripIndietro.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripIndietro.Name = "ToolStripIndietro"
        Me.ToolStripIndietro.Size = New System.Drawing.Size(65, 22)
        Me.ToolStripIndietro.Text = "Indietro"
        '
        'ToolStripAvanti
        '
        Me.ToolStripAvanti.Image = My.Resources.Resources.Avanti
        Me.ToolStripAvanti.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripAvanti.Name = "ToolStripAvanti"
        Me.ToolStripAvanti.Size = New System.Drawing.Size(58, 22)
        Me.ToolStripAvanti.Text = "Avanti"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripAggiorna
        '
        Me.ToolStripAggiorna.Image = My.Resources.Resources.Aggiorna
        Me.ToolStripAggiorna.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripAggiorna.Name = "ToolStripAggiorna"
        Me.ToolStripAggiorna.Size = New System.Drawing.Size(70, 22)
        Me.ToolStripAggiorna.Text = "Aggiorna"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripHome
        '
        Me.ToolStripHome.Image = My.Resources.Resources.Casa
        Me.ToolStripHome.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripHome.Name = "ToolStripHome"
        Me.ToolStripHome.Size = New System.Drawing.Size(88, 22)
        Me.ToolStripHome.Text = "SmartCenter"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = My.Resources.Resources.help
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(90, 22)
        Me.ToolStripButton1.Text = "Guida in linea"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IndietroToolStripMenuItem, Me.AvantiToolStripMenuItem, Me.ToolStripMenuItem16, Me.AggiornaToolStripMenuItem1, Me.ToolStripMenuItem18, Me.ToolStripMenuItem13})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(178, 104)
        '
        'IndietroToolStripMenuItem
        '
        Me.IndietroToolStripMenuItem.Image = My.Resources.Resources.Indietro
        Me.IndietroToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.IndietroToolStripMenuItem.Name = "IndietroToolStripMenuItem"
        Me.IndietroToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.IndietroToolStripMenuItem.Text = "Indietro"
        '
        'AvantiToolStripMenuItem
        '
        Me.AvantiToolStripMenuItem.Image = My.Resources.Resources.Avanti
        Me.AvantiToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AvantiToolStripMenuItem.Name = "AvantiToolStripMenuItem"
        Me.AvantiToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.AvantiToolStripMenuItem.Text = "Avanti"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(174, 6)
        '
        'AggiornaToolStripMenuItem1
        '
        Me.AggiornaToolStripMenuItem1.Image = My.Resources.Resources.Aggiorna
        Me.AggiornaToolStripMenuItem1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AggiornaToolStripMenuItem1.Name = "AggiornaToolStripMenuItem1"
        Me.AggiornaToolStripMenuItem1.Size = New System.Drawing.Size(177, 22)
        Me.AggiornaToolStripMenuItem1.Text = "Aggiorna"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(174, 6)
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(177, 22)
        Me.ToolStripMenuItem13.Text = "Esci da SmartTuner"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Visible
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 431)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(526, 22)
        Me.StatusStrip1.TabIndex = 4
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.IsWebBrowserContextMenuEnabled = False
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 25)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(526, 406)
        Me.WebBrowser1.TabIndex = 3
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'WebBrowser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(526, 453)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.MinimizeBox = False
        Me.Name = "WebBrowser"
        Me.Text = "SmartTuner Help Center"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripIndietro As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripAvanti As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripAggiorna As System.Windows.Forms.ToolStripButton
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents IndietroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AvantiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AggiornaToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripHome As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
