''' <summary>
''' Shown by frmMain_Load, not modally, while the first page loads; Timer1 closes it.
''' </summary>
Public Class SplashScreen1

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        Me.Close()
    End Sub

End Class
