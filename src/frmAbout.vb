''' <summary>
''' Fills LabelVersione with the assembly version when the form loads.
''' </summary>
Public Class frmAbout

    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        LabelVersione.Text = "Versione " & My.Application.Info.Version.ToString
    End Sub

End Class
