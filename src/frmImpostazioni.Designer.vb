<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImpostazioni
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CheckLight = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.RadioHome = New System.Windows.Forms.RadioButton
        Me.RadioUltima = New System.Windows.Forms.RadioButton
        Me.RadioStazione = New System.Windows.Forms.RadioButton
        Me.TextStazione = New System.Windows.Forms.TextBox
        Me.CheckBallon = New System.Windows.Forms.CheckBox
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckLight)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(304, 48)
        Me.GroupBox1.Text = "Connessione"
        '
        'CheckLight
        '
        Me.CheckLight.AutoSize = True
        Me.CheckLight.Location = New System.Drawing.Point(12, 20)
        Me.CheckLight.Name = "CheckLight"
        Me.CheckLight.TabIndex = 0
        Me.CheckLight.Text = "Connessione lenta: usa la pagina leggera"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioHome)
        Me.GroupBox2.Controls.Add(Me.RadioUltima)
        Me.GroupBox2.Controls.Add(Me.RadioStazione)
        Me.GroupBox2.Controls.Add(Me.TextStazione)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 66)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(304, 96)
        Me.GroupBox2.Text = "All'avvio"
        '
        'RadioHome
        '
        Me.RadioHome.AutoSize = True
        Me.RadioHome.Location = New System.Drawing.Point(12, 20)
        Me.RadioHome.Name = "RadioHome"
        Me.RadioHome.TabIndex = 1
        Me.RadioHome.Text = "Apri la pagina principale del portale"
        '
        'RadioUltima
        '
        Me.RadioUltima.AutoSize = True
        Me.RadioUltima.Location = New System.Drawing.Point(12, 44)
        Me.RadioUltima.Name = "RadioUltima"
        Me.RadioUltima.TabIndex = 2
        Me.RadioUltima.Text = "Riprendi l'ultima stazione ascoltata"
        '
        'RadioStazione
        '
        Me.RadioStazione.AutoSize = True
        Me.RadioStazione.Location = New System.Drawing.Point(12, 68)
        Me.RadioStazione.Name = "RadioStazione"
        Me.RadioStazione.TabIndex = 3
        Me.RadioStazione.Text = "Apri la stazione n°:"
        '
        'TextStazione
        '
        Me.TextStazione.Location = New System.Drawing.Point(140, 66)
        Me.TextStazione.Name = "TextStazione"
        Me.TextStazione.Size = New System.Drawing.Size(50, 20)
        Me.TextStazione.TabIndex = 4
        '
        'CheckBallon
        '
        Me.CheckBallon.AutoSize = True
        Me.CheckBallon.Location = New System.Drawing.Point(24, 170)
        Me.CheckBallon.Name = "CheckBallon"
        Me.CheckBallon.TabIndex = 5
        Me.CheckBallon.Text = "Mostra un fumetto con la stazione in ascolto"
        '
        'OK_Button
        '
        Me.OK_Button.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OK_Button.Location = New System.Drawing.Point(152, 200)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(79, 23)
        Me.OK_Button.TabIndex = 6
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(237, 200)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(79, 23)
        Me.Cancel_Button.TabIndex = 7
        Me.Cancel_Button.Text = "Annulla"
        '
        'frmImpostazioni
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(328, 235)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.CheckBallon)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.Cancel_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmImpostazioni"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Impostazioni"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckLight As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioHome As System.Windows.Forms.RadioButton
    Friend WithEvents RadioUltima As System.Windows.Forms.RadioButton
    Friend WithEvents RadioStazione As System.Windows.Forms.RadioButton
    Friend WithEvents TextStazione As System.Windows.Forms.TextBox
    Friend WithEvents CheckBallon As System.Windows.Forms.CheckBox
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
End Class
