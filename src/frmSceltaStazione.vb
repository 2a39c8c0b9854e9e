''' <summary>
''' Station chooser. The callers set tipo (1: play the station in frmMain; 3: hand its number to
''' frmPreferiti.Labeltest) and genere ("1" by genre, "2" by other selection, anything else all
''' stations) on the default instance before ShowDialog. The list is stazioni.txt in the program
''' folder, one station a line: number;name;genre;selection.
''' </summary>
Public Class frmSceltaStazione

    Dim stazioni() As String
    ''' <summary>
    ''' Station numbers in the order of ListBox2's items.
    ''' </summary>
    Dim numeri As New List(Of String)

    ''' <summary>
    ''' The default instance is shown again and again, so tipo, genere and the list are read each
    ''' time it becomes visible.
    ''' </summary>
    Private Sub frmSceltaStazione_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        ' Until a station is chosen, frmPreferiti reads "nothing chosen" and saves nothing.
        If tipo.Text = "3" Then frmPreferiti.Labeltest.Text = "<Nome Stazione>"
        stazioni = System.IO.File.ReadAllLines(System.IO.Path.Combine(System.Windows.Forms.Application.StartupPath, "stazioni.txt"))
        ListBox1.Items.Clear()
        If genere.Text = "1" Or genere.Text = "2" Then
            ListBox1.Visible = True
            For Each riga As String In stazioni
                If Not ListBox1.Items.Contains(riga.Split(";"c)(CInt(genere.Text) + 1)) Then ListBox1.Items.Add(riga.Split(";"c)(CInt(genere.Text) + 1))
            Next
            Riempi("")
        Else
            ListBox1.Visible = False
            Riempi(Nothing)
        End If
    End Sub

    ''' <summary>
    ''' genere is cleared once the chooser closes, so a caller that sets only tipo gets all stations.
    ''' </summary>
    Private Sub frmSceltaStazione_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        genere.Text = ""
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Riempi(ListBox1.Text)
    End Sub

    ''' <summary>
    ''' Lists the stations whose genre or selection (as genere asks) is categoria; Nothing lists
    ''' them all.
    ''' </summary>
    Private Sub Riempi(ByVal categoria As String)
        ListBox2.Items.Clear()
        numeri.Clear()
        For Each riga As String In stazioni
            Dim campi() As String = riga.Split(";"c)
            If categoria Is Nothing OrElse campi(CInt(genere.Text) + 1) = categoria Then
                ListBox2.Items.Add(campi(0) & " - " & campi(1))
                numeri.Add(campi(0))
            End If
        Next
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If ListBox2.SelectedIndex < 0 Then Exit Sub
        If tipo.Text = "1" Then
            ' Played exactly as the toolbar does, so the address and light suffix come from frmMain.
            frmMain.ToolStripTextBox1.Text = numeri(ListBox2.SelectedIndex)
            frmMain.ToolStripButton2.PerformClick()
        ElseIf tipo.Text = "3" Then
            frmPreferiti.Labeltest.Text = numeri(ListBox2.SelectedIndex)
        End If
    End Sub

End Class
