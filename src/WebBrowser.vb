''' <summary>
''' Hosts a WebBrowser control on a form, where a toolbar button and a menu item each trigger the
''' same back, forward and refresh calls. Two toolbar buttons open fixed home and help pages, and
''' one menu item closes the form. The back and forward controls are not enabled or disabled from
''' the navigation events. Instead, Timer1's Tick reads CanGoBack and CanGoForward and updates each
''' toolbar button together with its matching menu item. As a result, their state only changes on
''' the next tick while Timer1 runs.
''' </summary>
Public Class WebBrowser
    Private Sub ToolStripIndietro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripIndietro.Click
        ' GoBack does nothing and returns False when there is no earlier page, so a click before
        ' the first tick has no effect.
        WebBrowser1.GoBack()
    End Sub

    Private Sub ToolStripAvanti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripAvanti.Click
        WebBrowser1.GoForward()
    End Sub

    Private Sub ToolStripAggiorna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripAggiorna.Click
        WebBrowser1.Refresh()
    End Sub

    ''' <summary>
    ''' Repeats the toolbar back button, so a change to one handler must be made to the other as
    ''' well.
    ''' </summary>
    Private Sub IndietroToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IndietroToolStripMenuItem.Click
        WebBrowser1.GoBack()
    End Sub

    Private Sub AvantiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AvantiToolStripMenuItem.Click
        WebBrowser1.GoForward()
    End Sub

    Private Sub AggiornaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AggiornaToolStripMenuItem1.Click
        WebBrowser1.Refresh()
    End Sub

    Private Sub ToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem13.Click
        Me.Close()
    End Sub

    Private Sub ToolStripHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripHome.Click
        ' Opens a fixed home page, replacing the current page and adding it to the history that
        ' the back button reads.
        WebBrowser1.Navigate("http://www.tunerhelp.example/st/home.htm")
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        WebBrowser1.Navigate("http://www.tunerhelp.example/st/help/home.htm")
    End Sub

    Private Sub WebBrowser1_CanGoBackChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebBrowser1.CanGoBackChanged
    End Sub

    Private Sub WebBrowser1_CanGoForwardChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebBrowser1.CanGoForwardChanged
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each branch sets the toolbar button and its menu item together, so after every tick the
        ' two controls show the same state.
        If WebBrowser1.CanGoBack Then
            Me.ToolStripIndietro.Enabled = True
            Me.IndietroToolStripMenuItem.Enabled = True
        Else
            Me.ToolStripIndietro.Enabled = False
            Me.IndietroToolStripMenuItem.Enabled = False
        End If
        If WebBrowser1.CanGoForward Then
            Me.ToolStripAvanti.Enabled = True
            Me.AvantiToolStripMenuItem.Enabled = True
        Else
            Me.ToolStripAvanti.Enabled = False
            Me.AvantiToolStripMenuItem.Enabled = False
        End If
    End Sub

    Private Sub WebBrowser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
End Class
