''' <summary>
''' The "Vai a..." dialog. OK plays the number typed exactly as the toolbar does, so the address
''' and the light suffix come from frmMain's own ToolStripButton2_Click.
''' </summary>
Public Class Stazione

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        frmMain.ToolStripTextBox1.Text = TextBox1.Text
        frmMain.ToolStripButton2.PerformClick()
    End Sub

End Class
