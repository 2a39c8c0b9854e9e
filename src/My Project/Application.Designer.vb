Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.TorveLin.frmMain
        End Sub
    End Class
End Namespace
