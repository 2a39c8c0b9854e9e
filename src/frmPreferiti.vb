''' <summary>
''' Dialog for the five favourite slots. Each slot N is stored in the user's settings under
''' "SmartTuner", section "Preferiti", as IndirizzoN (address) and ElementoN (name).
''' </summary>
Public Class frmPreferiti

    ''' <summary>
    ''' Scratch storage shared by all the move handlers. Each handler fills it and uses it within a
    ''' single click.
    ''' </summary>
    Dim comodoElemento As String
    ''' <summary>
    ''' Neither field is cleared after a swap, so each keeps the last values read until the next
    ''' move click. Every move handler assigns both fields before it reads them, so nothing from an
    ''' earlier click leaks into a later one.
    ''' </summary>
    Dim comodoIndirizzo As String
    ''' <summary>
    ''' OK_Button is also the form's CancelButton, so Esc runs this handler as well.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' The menu refresh below reads only the stored settings and never this form's labels. It
        ' therefore shows whatever the delete, move and change handlers have already saved,
        ' whether or not Timer1 has redrawn the rows yet.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK

        ' Each favourite drives two menu items in frmMain, ElementoN and ToolStripMenuItem 26+N.
        ' Both are shown or hidden and renamed together.
        If GetSetting("SmartTuner", "Preferiti", "Elemento1", "") = "0" Then
            ' A slot counts as empty here only when Elemento1 is exactly "0". A key that was never
            ' written comes back as "", so it falls to the Else branch and both menu items are
            ' shown with blank text.
            frmMain.Elemento1ToolStripMenuItem.Enabled = False
            frmMain.Elemento1ToolStripMenuItem.Visible = False
            frmMain.ToolStripMenuItem27.Enabled = False
            frmMain.ToolStripMenuItem27.Visible = False
        Else
            ' Visible is set back to True because an earlier pass may have hidden this item. Text
            ' is fetched from the settings again for each item rather than kept in a variable.
            frmMain.Elemento1ToolStripMenuItem.Enabled = True
            frmMain.Elemento1ToolStripMenuItem.Visible = True
            frmMain.Elemento1ToolStripMenuItem.Text = GetSetting("SmartTuner", "Preferiti", "Elemento1", "")
            frmMain.ToolStripMenuItem27.Enabled = True
            frmMain.ToolStripMenuItem27.Visible = True
            frmMain.ToolStripMenuItem27.Text = GetSetting("SmartTuner", "Preferiti", "Elemento1", "")
        End If

        ' Slot 2 repeats the slot 1 pattern with Elemento2ToolStripMenuItem and
        ' ToolStripMenuItem28.
        If GetSetting("SmartTuner", "Preferiti", "Elemento2", "") = "0" Then
            frmMain.Elemento2ToolStripMenuItem.Enabled = False
            frmMain.Elemento2ToolStripMenuItem.Visible = False
            frmMain.ToolStripMenuItem28.Enabled = False
            frmMain.ToolStripMenuItem28.Visible = False
        Else
            frmMain.Elemento2ToolStripMenuItem.Enabled = True
            frmMain.Elemento2ToolStripMenuItem.Visible = True
            frmMain.Elemento2ToolStripMenuItem.Text = GetSetting("SmartTuner", "Preferiti", "Elemento2", "")
            frmMain.ToolStripMenuItem28.Enabled = True
            frmMain.ToolStripMenuItem28.Visible = True
            frmMain.ToolStripMenuItem28.Text = GetSetting("SmartTuner", "Preferiti", "Elemento2", "")
        End If

        ' Slot 3 uses Elemento3ToolStripMenuItem and ToolStripMenuItem29.
        If GetSetting("SmartTuner", "Preferiti", "Elemento3", "") = "0" Then
            frmMain.Elemento3ToolStripMenuItem.Enabled = False
            frmMain.Elemento3ToolStripMenuItem.Visible = False
            frmMain.ToolStripMenuItem29.Enabled = False
            frmMain.ToolStripMenuItem29.Visible = False
        Else
            frmMain.Elemento3ToolStripMenuItem.Enabled = True
            frmMain.Elemento3ToolStripMenuItem.Visible = True
            frmMain.Elemento3ToolStripMenuItem.Text = GetSetting("SmartTuner", "Preferiti", "Elemento3", "")
            frmMain.ToolStripMenuItem29.Enabled = True
            frmMain.ToolStripMenuItem29.Visible = True
            frmMain.ToolStripMenuItem29.Text = GetSetting("SmartTuner", "Preferiti", "Elemento3", "")
        End If

        ' Slot 4 uses Elemento4ToolStripMenuItem and ToolStripMenuItem30.
        If GetSetting("SmartTuner", "Preferiti", "Elemento4", "") = "0" Then
            frmMain.Elemento4ToolStripMenuItem.Enabled = False
            frmMain.Elemento4ToolStripMenuItem.Visible = False
            frmMain.ToolStripMenuItem30.Enabled = False
            frmMain.ToolStripMenuItem30.Visible = False
        Else
            frmMain.Elemento4ToolStripMenuItem.Enabled = True
            frmMain.Elemento4ToolStripMenuItem.Visible = True
            frmMain.Elemento4ToolStripMenuItem.Text = GetSetting("SmartTuner", "Preferiti", "Elemento4", "")
            frmMain.ToolStripMenuItem30.Enabled = True
            frmMain.ToolStripMenuItem30.Visible = True
            frmMain.ToolStripMenuItem30.Text = GetSetting("SmartTuner", "Preferiti", "Elemento4", "")
        End If

        ' Slot 5 uses Elemento5ToolStripMenuItem and ToolStripMenuItem31.
        If GetSetting("SmartTuner", "Preferiti", "Elemento5", "") = "0" Then
            frmMain.Elemento5ToolStripMenuItem.Enabled = False
            frmMain.Elemento5ToolStripMenuItem.Visible = False
            frmMain.ToolStripMenuItem31.Enabled = False
            frmMain.ToolStripMenuItem31.Visible = False
        Else
            frmMain.Elemento5ToolStripMenuItem.Enabled = True
            frmMain.Elemento5ToolStripMenuItem.Visible = True
            frmMain.Elemento5ToolStripMenuItem.Text = GetSetting("SmartTuner", "Preferiti", "Elemento5", "")
            frmMain.ToolStripMenuItem31.Enabled = True
            frmMain.ToolStripMenuItem31.Visible = True
            frmMain.ToolStripMenuItem31.Text = GetSetting("SmartTuner", "Preferiti", "Elemento5", "")
        End If

        ' ToolStripMenuItem22 and ToolStripMenuItem26 are shown only when all five Elemento values
        ' are "0". Any filled slot hides them.
        If GetSetting("SmartTuner", "Preferiti", "Elemento1", "") = "0" And GetSetting("SmartTuner", "Preferiti", "Elemento2", "") = "0" And GetSetting("SmartTuner", "Preferiti", "Elemento3", "") = "0" And GetSetting("SmartTuner", "Preferiti", "Elemento4", "") = "0" And GetSetting("SmartTuner", "Preferiti", "Elemento5", "") = "0" Then
            ' Reached only when all five reads return "0". VB's And evaluates every operand, so
            ' all five settings are read even when slot 1 is already filled.
            frmMain.ToolStripMenuItem22.Visible = True
            frmMain.ToolStripMenuItem26.Visible = True
        Else
            ' Example: only slot 3 is filled, with Elemento3 = "Radio". The condition is False, so
            ' both placeholder items are hidden while ToolStripMenuItem29 shows "Radio".
            frmMain.ToolStripMenuItem22.Visible = False
            frmMain.ToolStripMenuItem26.Visible = False
        End If
        ' Closing raises FormClosed, which runs the same menu update again.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sets Cancel and closes. Settings already written by the delete, move and change handlers
    ''' stay saved, because nothing here puts back their earlier values.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        ' Closing raises FormClosed, whose handler rewrites the main menus from the settings. The
        ' menus therefore still reflect edits made before this point.
        Me.Close()

    End Sub

    ''' <summary>
    ''' FormClosed runs on every way of closing, including the title bar and Esc. This means the
    ''' main menus match the settings however the dialog ends.
    ''' </summary>
    Private Sub frmPreferiti_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Me.DialogResult = System.Windows.Forms.DialogResult.OK

        ' This block and the placeholder check after it copy the ones in OK_Button_Click. A change
        ' to which menu item belongs to which slot has to be made in OK_Button_Click, here and in
        ' frmPreferiti_Load together.
        If GetSetting("SmartTuner", "Preferiti", "Elemento1", "") = "0" Then
            frmMain.Elemento1ToolStripMenuItem.Enabled = False
            frmMain.Elemento1ToolStripMenuItem.Visible = False
            frmMain.ToolStripMenuItem27.Enabled = False
            frmMain.ToolStripMenuItem27.Visible = False
        Else
            frmMain.Elemento1ToolStripMenuItem.Enabled = True
            frmMain.Elemento1ToolStripMenuItem.Visible = True
            frmMain.Elemento1ToolStripMenuItem.Text = GetSetting("SmartTuner", "Preferiti", "Elemento1", "")
            frmMain.ToolStripMenuItem27.Enabled = True
            frmMain.ToolStripMenuItem27.Visible = True
            frmMain.ToolStripMenuItem27.Text = GetSetting("SmartTuner", "Preferiti", "Elemento1", "")
        End If

        If GetSetting("SmartTuner", "Preferiti", "Elemento2", "") = "0" Then
            frmMain.Elemento2ToolStripMenuItem.Enabled = False
            frmMain.Elemento2ToolStripMenuItem.Visible = False
            frmMain.ToolStripMenuItem28.Enabled = False
            frmMain.ToolStripMenuItem28.Visible = False
        Else
            frmMain.Elemento2ToolStripMenuItem.Enabled = True
            frmMain.Elemento2ToolStripMenuItem.Visible = True
            frmMain.Elemento2ToolStripMenuItem.Text = GetSetting("SmartTuner", "Preferiti", "Elemento2", "")
            frmMain.ToolStripMenuItem28.Enabled = True
            frmMain.ToolStripMenuItem28.Visible = True
            frmMain.ToolStripMenuItem28.Text = GetSetting("SmartTuner", "Preferiti", "Elemento2", "")
        End If

        If GetSetting("SmartTuner", "Preferiti", "Elemento3", "") = "0" Then
            frmMain.Elemento3ToolStripMenuItem.Enabled = False
            frmMain.Elemento3ToolStripMenuItem.Visible = False
            frmMain.ToolStripMenuItem29.Enabled = False
            frmMain.ToolStripMenuItem29.Visible = False
        Else
            frmMain.Elemento3ToolStripMenuItem.Enabled = True
            frmMain.Elemento3ToolStripMenuItem.Visible = True
            frmMain.Elemento3ToolStripMenuItem.Text = GetSetting("SmartTuner", "Preferiti", "Elemento3", "")
            frmMain.ToolStripMenuItem29.Enabled = True
            frmMain.ToolStripMenuItem29.Visible = True
            frmMain.ToolStripMenuItem29.Text = GetSetting("SmartTuner", "Preferiti", "Elemento3", "")
        End If

        If GetSetting("SmartTuner", "Preferiti", "Elemento4", "") = "0" Then
            frmMain.Elemento4ToolStripMenuItem.Enabled = False
            frmMain.Elemento4ToolStripMenuItem.Visible = False
            frmMain.ToolStripMenuItem30.Enabled = False
            frmMain.ToolStripMenuItem30.Visible = False
        Else
            frmMain.Elemento4ToolStripMenuItem.Enabled = True
            frmMain.Elemento4ToolStripMenuItem.Visible = True
            frmMain.Elemento4ToolStripMenuItem.Text = GetSetting("SmartTuner", "Preferiti", "Elemento4", "")
            frmMain.ToolStripMenuItem30.Enabled = True
            frmMain.ToolStripMenuItem30.Visible = True
            frmMain.ToolStripMenuItem30.Text = GetSetting("SmartTuner", "Preferiti", "Elemento4", "")
        End If

        If GetSetting("SmartTuner", "Preferiti", "Elemento5", "") = "0" Then
            frmMain.Elemento5ToolStripMenuItem.Enabled = False
            frmMain.Elemento5ToolStripMenuItem.Visible = False
            frmMain.ToolStripMenuItem31.Enabled = False
            frmMain.ToolStripMenuItem31.Visible = False
        Else
            frmMain.Elemento5ToolStripMenuItem.Enabled = True
            frmMain.Elemento5ToolStripMenuItem.Visible = True
            frmMain.Elemento5ToolStripMenuItem.Text = GetSetting("SmartTuner", "Preferiti", "Elemento5", "")
            frmMain.ToolStripMenuItem31.Enabled = True
            frmMain.ToolStripMenuItem31.Visible = True
            frmMain.ToolStripMenuItem31.Text = GetSetting("SmartTuner", "Preferiti", "Elemento5", "")
        End If

        ' Example: after the only filled slot is deleted, all five Elemento values are "0", so
        ' ToolStripMenuItem22 and ToolStripMenuItem26 are shown again on close.
        If GetSetting("SmartTuner", "Preferiti", "Elemento1", "") = "0" And GetSetting("SmartTuner", "Preferiti", "Elemento2", "") = "0" And GetSetting("SmartTuner", "Preferiti", "Elemento3", "") = "0" And GetSetting("SmartTuner", "Preferiti", "Elemento4", "") = "0" And GetSetting("SmartTuner", "Preferiti", "Elemento5", "") = "0" Then
            frmMain.ToolStripMenuItem22.Visible = True
            frmMain.ToolStripMenuItem26.Visible = True
        Else
            frmMain.ToolStripMenuItem22.Visible = False
            frmMain.ToolStripMenuItem26.Visible = False
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' The row labels are driven by IndirizzoN, while the main menus are driven by ElementoN.
    ''' Delete sets both to "0" together, so the two checks agree for deleted slots.
    ''' </summary>
    Private Sub frmPreferiti_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load


        ' Slot 1's row is Label3, with delete button Button2. The other rows pair Label2 with
        ' Button7, Label6 with Button11, Label8 with Button15 and Label10 with Button19.
        If GetSetting("SmartTuner", "Preferiti", "Indirizzo1", "") = "0" Then
            Label3.Enabled = False
            Label3.Text = "Nessuna stazione memorizzata"
            Button2.Enabled = False
        Else
            Label3.Enabled = True
            ' A filled row's text is the stored name. A slot whose Indirizzo1 was never written
            ' reads as filled, so the label shows whatever Elemento1 returns, possibly "".
            Label3.Text = GetSetting("SmartTuner", "Preferiti", "Elemento1", "")
        End If
        ' Slot 2's row, Label2 and Button7.
        If GetSetting("SmartTuner", "Preferiti", "Indirizzo2", "") = "0" Then
            Label2.Enabled = False
            Label2.Text = "Nessuna stazione memorizzata"
            Button7.Enabled = False
        Else
            Label2.Enabled = True
            Label2.Text = GetSetting("SmartTuner", "Preferiti", "Elemento2", "")
        End If

        ' Slot 3's row, Label6 and Button11.
        If GetSetting("SmartTuner", "Preferiti", "Indirizzo3", "") = "0" Then
            Label6.Enabled = False
            Label6.Text = "Nessuna stazione memorizzata"
            Button11.Enabled = False
        Else
            Label6.Enabled = True
            Label6.Text = GetSetting("SmartTuner", "Preferiti", "Elemento3", "")
        End If
        ' Slot 4's row, Label8 and Button15.
        If GetSetting("SmartTuner", "Preferiti", "Indirizzo4", "") = "0" Then
            Label8.Enabled = False
            Label8.Text = "Nessuna stazione memorizzata"
            Button15.Enabled = False
        Else
            Label8.Enabled = True
            Label8.Text = GetSetting("SmartTuner", "Preferiti", "Elemento4", "")
        End If
        ' Slot 5's row, Label10 and Button19.
        If GetSetting("SmartTuner", "Preferiti", "Indirizzo5", "") = "0" Then
            Label10.Enabled = False
            Label10.Text = "Nessuna stazione memorizzata"
            Button19.Enabled = False
        Else
            Label10.Enabled = True
            Label10.Text = GetSetting("SmartTuner", "Preferiti", "Elemento5", "")
        End If

        ' Menu text is the stored name (ElementoN), not the address.
        If GetSetting("SmartTuner", "Preferiti", "Elemento1", "") = "0" Then
            frmMain.Elemento1ToolStripMenuItem.Enabled = False
            frmMain.Elemento1ToolStripMenuItem.Visible = False
            frmMain.ToolStripMenuItem27.Enabled = False
            frmMain.ToolStripMenuItem27.Visible = False
        Else
            ' Unlike the OK and FormClosed updates, this Else branch sets Enabled and Text but not
            ' Visible. A filled slot's menu items keep whatever visibility they had when the
            ' dialog opened until OK or closing runs the full update.
            frmMain.Elemento1ToolStripMenuItem.Enabled = True
            frmMain.Elemento1ToolStripMenuItem.Text = GetSetting("SmartTuner", "Preferiti", "Elemento1", "")
            frmMain.ToolStripMenuItem27.Enabled = True
            frmMain.ToolStripMenuItem27.Text = GetSetting("SmartTuner", "Preferiti", "Elemento1", "")
        End If

        If GetSetting("SmartTuner", "Preferiti", "Elemento2", "") = "0" Then
            frmMain.Elemento2ToolStripMenuItem.Enabled = False
            frmMain.Elemento2ToolStripMenuItem.Visible = False
            frmMain.ToolStripMenuItem28.Enabled = False
            frmMain.ToolStripMenuItem28.Visible = False
        Else
            frmMain.Elemento2ToolStripMenuItem.Enabled = True
            frmMain.Elemento2ToolStripMenuItem.Text = GetSetting("SmartTuner", "Preferiti", "Elemento2", "")
            frmMain.ToolStripMenuItem28.Enabled = True
            frmMain.ToolStripMenuItem28.Text = GetSetting("SmartTuner", "Preferiti", "Elemento2", "")
        End If

        If GetSetting("SmartTuner", "Preferiti", "Elemento3", "") = "0" Then
            frmMain.Elemento3ToolStripMenuItem.Enabled = False
            frmMain.Elemento3ToolStripMenuItem.Visible = False
            frmMain.ToolStripMenuItem29.Enabled = False
            frmMain.ToolStripMenuItem29.Visible = False
        Else
            frmMain.Elemento3ToolStripMenuItem.Enabled = True
            frmMain.Elemento3ToolStripMenuItem.Text = GetSetting("SmartTuner", "Preferiti", "Elemento3", "")
            frmMain.ToolStripMenuItem29.Enabled = True
            frmMain.ToolStripMenuItem29.Text = GetSetting("SmartTuner", "Preferiti", "Elemento3", "")
        End If

        If GetSetting("SmartTuner", "Preferiti", "Elemento4", "") = "0" Then
            frmMain.Elemento4ToolStripMenuItem.Enabled = False
            frmMain.Elemento4ToolStripMenuItem.Visible = False
            frmMain.ToolStripMenuItem30.Enabled = False
            frmMain.ToolStripMenuItem30.Visible = False
        Else
            frmMain.Elemento4ToolStripMenuItem.Enabled = True
            frmMain.Elemento4ToolStripMenuItem.Text = GetSetting("SmartTuner", "Preferiti", "Elemento4", "")
            frmMain.ToolStripMenuItem30.Enabled = True
            frmMain.ToolStripMenuItem30.Text = GetSetting("SmartTuner", "Preferiti", "Elemento4", "")
        End If

        If GetSetting("SmartTuner", "Preferiti", "Elemento5", "") = "0" Then
            frmMain.Elemento5ToolStripMenuItem.Enabled = False
            frmMain.Elemento5ToolStripMenuItem.Visible = False
            frmMain.ToolStripMenuItem31.Enabled = False
            frmMain.ToolStripMenuItem31.Visible = False
        Else
            frmMain.Elemento5ToolStripMenuItem.Enabled = True
            frmMain.Elemento5ToolStripMenuItem.Text = GetSetting("SmartTuner", "Preferiti", "Elemento5", "")
            frmMain.ToolStripMenuItem31.Enabled = True
            frmMain.ToolStripMenuItem31.Text = GetSetting("SmartTuner", "Preferiti", "Elemento5", "")
        End If

        ' This is the same all-empty rule as on OK and close, applied when the dialog opens so the
        ' placeholders match the stored settings before any edit.
        If GetSetting("SmartTuner", "Preferiti", "Elemento1", "") = "0" And GetSetting("SmartTuner", "Preferiti", "Elemento2", "") = "0" And GetSetting("SmartTuner", "Preferiti", "Elemento3", "") = "0" And GetSetting("SmartTuner", "Preferiti", "Elemento4", "") = "0" And GetSetting("SmartTuner", "Preferiti", "Elemento5", "") = "0" Then
            frmMain.ToolStripMenuItem22.Visible = True
            frmMain.ToolStripMenuItem26.Visible = True
        Else
            frmMain.ToolStripMenuItem22.Visible = False
            frmMain.ToolStripMenuItem26.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Deletes slot 1. The settings are written at once, before OK, so the deletion stays however
    ''' the dialog is closed afterwards.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The stored name is used as the box title. Any answer other than No goes ahead with the
        ' delete.
        If MsgBox("Vuoi eliminare questo preferito?", MsgBoxStyle.YesNo, GetSetting("SmartTuner", "Preferiti", "Elemento1", "")) <> MsgBoxResult.No Then
            ' An empty slot is written as "0" for both address and name, which is the value every
            ' read in this form tests for.
            SaveSetting("SmartTuner", "Preferiti", "Indirizzo1", "0")
            SaveSetting("SmartTuner", "Preferiti", "Elemento1", "0")
            ' The row is updated here at once instead of waiting for Timer1_Tick. The main menus
            ' are left alone and change only when the OK or FormClosed handlers run.
            Label3.Enabled = False
            Label3.Text = "Nessuna stazione memorizzata"
            Button2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Deletes slot 2 (Label2, Button7) with the same steps as Button2_Click. The box title is the
    ''' stored Elemento2.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If MsgBox("Vuoi eliminare questo preferito?", MsgBoxStyle.YesNo, GetSetting("SmartTuner", "Preferiti", "Elemento2", "")) <> MsgBoxResult.No Then
            SaveSetting("SmartTuner", "Preferiti", "Indirizzo2", "0")
            SaveSetting("SmartTuner", "Preferiti", "Elemento2", "0")
            Label2.Enabled = False
            Label2.Text = "Nessuna stazione memorizzata"
            Button7.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Deletes slot 3 (Label6, Button11). Both Indirizzo3 and Elemento3 become "0".
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        If MsgBox("Vuoi eliminare questo preferito?", MsgBoxStyle.YesNo, GetSetting("SmartTuner", "Preferiti", "Elemento3", "")) <> MsgBoxResult.No Then
            SaveSetting("SmartTuner", "Preferiti", "Indirizzo3", "0")
            SaveSetting("SmartTuner", "Preferiti", "Elemento3", "0")
            Label6.Enabled = False
            Label6.Text = "Nessuna stazione memorizzata"
            Button11.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Deletes slot 4 (Label8, Button15). Both Indirizzo4 and Elemento4 become "0".
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        If MsgBox("Vuoi eliminare questo preferito?", MsgBoxStyle.YesNo, GetSetting("SmartTuner", "Preferiti", "Elemento4", "")) <> MsgBoxResult.No Then
            SaveSetting("SmartTuner", "Preferiti", "Indirizzo4", "0")
            SaveSetting("SmartTuner", "Preferiti", "Elemento4", "0")
            Label8.Enabled = False
            Label8.Text = "Nessuna stazione memorizzata"
            Button15.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Deletes slot 5 (Label10, Button19). Both Indirizzo5 and Elemento5 become "0".
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        If MsgBox("Vuoi eliminare questo preferito?", MsgBoxStyle.YesNo, GetSetting("SmartTuner", "Preferiti", "Elemento5", "")) <> MsgBoxResult.No Then
            SaveSetting("SmartTuner", "Preferiti", "Indirizzo5", "0")
            SaveSetting("SmartTuner", "Preferiti", "Elemento5", "0")
            Label10.Enabled = False
            Label10.Text = "Nessuna stazione memorizzata"
            Button19.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Labels are not touched here. Timer1_Tick shows the swapped values on its next tick.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Swap slots 1 and 2. Slot 2's name and address go into comodoElemento and comodoIndirizzo
        ' before they are overwritten; without that they would be lost. Example: slot 1 holds A and
        ' slot 2 holds B, so afterwards slot 1 holds B and slot 2 holds A. If a write fails partway,
        ' both slots can be left holding the same station.
        comodoElemento = GetSetting("SmartTuner", "Preferiti", "Elemento2", "")
        comodoIndirizzo = GetSetting("SmartTuner", "Preferiti", "Indirizzo2", "")

        ' Name and address move as a pair. If only one of them moved, the dialog (which reads
        ' Indirizzo) and the menus (which read Elemento) would disagree about the slot.
        SaveSetting("SmartTuner", "Preferiti", "Elemento2", GetSetting("SmartTuner", "Preferiti", "Elemento1", ""))
        ' After these two saves, slot 2 already holds slot 1's pair. Slot 1 is then filled from
        ' the saved copies, because reading Elemento2 again now would return slot 1's own value.
        SaveSetting("SmartTuner", "Preferiti", "Indirizzo2", GetSetting("SmartTuner", "Preferiti", "Indirizzo1", ""))

        ' Example with an empty slot: slot 1 holds "0"/"0" and slot 2 holds B. Afterwards slot 1
        ' holds B and slot 2 holds "0"/"0", so empty slots move like any other.
        SaveSetting("SmartTuner", "Preferiti", "Elemento1", comodoElemento)
        SaveSetting("SmartTuner", "Preferiti", "Indirizzo1", comodoIndirizzo)
    End Sub

    ''' <summary>
    ''' Swap slots 2 and 3. The same read-first order as Button4_Click applies.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Button5 is slot 2's down move. Button10 performs the same 2↔3 exchange from slot 3's
        ' row, reading the two slots in the opposite order.
        comodoElemento = GetSetting("SmartTuner", "Preferiti", "Elemento3", "")
        comodoIndirizzo = GetSetting("SmartTuner", "Preferiti", "Indirizzo3", "")

        ' Slot 2's pair overwrites slot 3 only after slot 3's pair has been copied into the
        ' fields.
        SaveSetting("SmartTuner", "Preferiti", "Elemento3", GetSetting("SmartTuner", "Preferiti", "Elemento2", ""))
        SaveSetting("SmartTuner", "Preferiti", "Indirizzo3", GetSetting("SmartTuner", "Preferiti", "Indirizzo2", ""))

        SaveSetting("SmartTuner", "Preferiti", "Elemento2", comodoElemento)
        SaveSetting("SmartTuner", "Preferiti", "Indirizzo2", comodoIndirizzo)
    End Sub

    ''' <summary>
    ''' Swap slots 3 and 4. The same read-first order as Button4_Click applies.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Button9 (slot 3 down) and Button14 (slot 4 up) both exchange slots 3 and 4 and end in
        ' the same state.
        comodoElemento = GetSetting("SmartTuner", "Preferiti", "Elemento4", "")
        comodoIndirizzo = GetSetting("SmartTuner", "Preferiti", "Indirizzo4", "")

        SaveSetting("SmartTuner", "Preferiti", "Elemento4", GetSetting("SmartTuner", "Preferiti", "Elemento3", ""))
        SaveSetting("SmartTuner", "Preferiti", "Indirizzo4", GetSetting("SmartTuner", "Preferiti", "Indirizzo3", ""))

        SaveSetting("SmartTuner", "Preferiti", "Elemento3", comodoElemento)
        SaveSetting("SmartTuner", "Preferiti", "Indirizzo3", comodoIndirizzo)
    End Sub

    ''' <summary>
    ''' Swap slots 4 and 5. The same read-first order as Button4_Click applies.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' Button13 (slot 4 down) and Button18 (slot 5 up) both exchange slots 4 and 5. Example:
        ' slot 4 holds D and slot 5 holds E; afterwards slot 4 holds E and slot 5 holds D.
        comodoElemento = GetSetting("SmartTuner", "Preferiti", "Elemento5", "")
        comodoIndirizzo = GetSetting("SmartTuner", "Preferiti", "Indirizzo5", "")

        SaveSetting("SmartTuner", "Preferiti", "Elemento5", GetSetting("SmartTuner", "Preferiti", "Elemento4", ""))
        SaveSetting("SmartTuner", "Preferiti", "Indirizzo5", GetSetting("SmartTuner", "Preferiti", "Indirizzo4", ""))

        SaveSetting("SmartTuner", "Preferiti", "Elemento4", comodoElemento)
        SaveSetting("SmartTuner", "Preferiti", "Indirizzo4", comodoIndirizzo)
    End Sub

    ''' <summary>
    ''' Timer1 is enabled in the designer and redraws all five rows from the settings. This is how
    ''' moves and changes become visible. It also turns delete buttons back on, which Load never
    ''' does.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' An IndirizzoN of "0" marks an empty slot. A key that was never written returns "" here,
        ' not "0", so that slot counts as filled and shows a blank name.
        If GetSetting("SmartTuner", "Preferiti", "Indirizzo1", "") = "0" Then
            ' Between a click and the next tick, the rows can show old values. For example, right
            ' after Button4_Click, Label3 still shows slot 1's previous name until the timer
            ' fires.
            Label3.Enabled = False
            Label3.Text = "Nessuna stazione memorizzata"
            Button2.Enabled = False
        Else
            Label3.Enabled = True
            Label3.Text = GetSetting("SmartTuner", "Preferiti", "Elemento1", "")
            ' Example: a filled slot 2 is moved up into an empty slot 1. On the next tick
            ' Indirizzo1 is no longer "0", so Label3 shows the name and Button2 is enabled again.
            Button2.Enabled = True
        End If
        If GetSetting("SmartTuner", "Preferiti", "Indirizzo2", "") = "0" Then
            Label2.Enabled = False
            Label2.Text = "Nessuna stazione memorizzata"
            Button7.Enabled = False
        Else
            Label2.Enabled = True
            Label2.Text = GetSetting("SmartTuner", "Preferiti", "Elemento2", "")
            ' Each branch sets the delete button both ways, so a slot emptied by a move also loses
            ' its delete button on the next tick.
            Button7.Enabled = True
        End If

        If GetSetting("SmartTuner", "Preferiti", "Indirizzo3", "") = "0" Then
            Label6.Enabled = False
            Label6.Text = "Nessuna stazione memorizzata"
            Button11.Enabled = False
        Else
            Label6.Enabled = True
            Label6.Text = GetSetting("SmartTuner", "Preferiti", "Elemento3", "")
            ' Slot 3's row follows the same rule, with Button11 as its delete button.
            Button11.Enabled = True
        End If
        If GetSetting("SmartTuner", "Preferiti", "Indirizzo4", "") = "0" Then
            Label8.Enabled = False
            Label8.Text = "Nessuna stazione memorizzata"
            Button15.Enabled = False
        Else
            Label8.Enabled = True
            Label8.Text = GetSetting("SmartTuner", "Preferiti", "Elemento4", "")
            ' Slot 4's row follows the same rule, with Button15 as its delete button.
            Button15.Enabled = True
        End If
        If GetSetting("SmartTuner", "Preferiti", "Indirizzo5", "") = "0" Then
            Label10.Enabled = False
            Label10.Text = "Nessuna stazione memorizzata"
            Button19.Enabled = False
        Else
            Label10.Enabled = True
            Label10.Text = GetSetting("SmartTuner", "Preferiti", "Elemento5", "")
            ' Slot 5's row follows the same rule, with Button19 as its delete button.
            Button19.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Moving slot 2 up is the same swap as moving slot 1 down. Button3 on slot 1 is disabled in
    ''' the designer, so slot 1 never moves up.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Slot 1's pair is read first and slot 2's pair is written into slot 1. This is the mirror
        ' order of Button4_Click, and the end state is the same exchange.
        comodoElemento = GetSetting("SmartTuner", "Preferiti", "Elemento1", "")
        comodoIndirizzo = GetSetting("SmartTuner", "Preferiti", "Indirizzo1", "")

        SaveSetting("SmartTuner", "Preferiti", "Elemento1", GetSetting("SmartTuner", "Preferiti", "Elemento2", ""))
        SaveSetting("SmartTuner", "Preferiti", "Indirizzo1", GetSetting("SmartTuner", "Preferiti", "Indirizzo2", ""))

        SaveSetting("SmartTuner", "Preferiti", "Elemento2", comodoElemento)
        SaveSetting("SmartTuner", "Preferiti", "Indirizzo2", comodoIndirizzo)
    End Sub

    ''' <summary>
    ''' Slot 3's up move exchanges slots 2 and 3 like Button5_Click. Slot 3's pair is written into
    ''' slot 2 from the settings, and slot 2's saved pair goes to slot 3.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        comodoElemento = GetSetting("SmartTuner", "Preferiti", "Elemento2", "")
        comodoIndirizzo = GetSetting("SmartTuner", "Preferiti", "Indirizzo2", "")

        SaveSetting("SmartTuner", "Preferiti", "Elemento2", GetSetting("SmartTuner", "Preferiti", "Elemento3", ""))
        SaveSetting("SmartTuner", "Preferiti", "Indirizzo2", GetSetting("SmartTuner", "Preferiti", "Indirizzo3", ""))

        SaveSetting("SmartTuner", "Preferiti", "Elemento3", comodoElemento)
        SaveSetting("SmartTuner", "Preferiti", "Indirizzo3", comodoIndirizzo)

    End Sub

    ''' <summary>
    ''' Slot 4's up move exchanges slots 3 and 4 like Button9_Click. Slot 3 is copied into the
    ''' fields before it is overwritten with slot 4's pair.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        comodoElemento = GetSetting("SmartTuner", "Preferiti", "Elemento3", "")
        comodoIndirizzo = GetSetting("SmartTuner", "Preferiti", "Indirizzo3", "")

        SaveSetting("SmartTuner", "Preferiti", "Elemento3", GetSetting("SmartTuner", "Preferiti", "Elemento4", ""))
        SaveSetting("SmartTuner", "Preferiti", "Indirizzo3", GetSetting("SmartTuner", "Preferiti", "Indirizzo4", ""))

        SaveSetting("SmartTuner", "Preferiti", "Elemento4", comodoElemento)
        SaveSetting("SmartTuner", "Preferiti", "Indirizzo4", comodoIndirizzo)
    End Sub

    ''' <summary>
    ''' Button17 on slot 5 is disabled in the designer, so slot 5 only moves up.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        ' Slot 4's pair is copied first, then slot 5's pair moves into slot 4, and the copy goes
        ' to slot 5.
        comodoElemento = GetSetting("SmartTuner", "Preferiti", "Elemento4", "")
        comodoIndirizzo = GetSetting("SmartTuner", "Preferiti", "Indirizzo4", "")

        SaveSetting("SmartTuner", "Preferiti", "Elemento4", GetSetting("SmartTuner", "Preferiti", "Elemento5", ""))
        SaveSetting("SmartTuner", "Preferiti", "Indirizzo4", GetSetting("SmartTuner", "Preferiti", "Indirizzo5", ""))

        SaveSetting("SmartTuner", "Preferiti", "Elemento5", comodoElemento)
        SaveSetting("SmartTuner", "Preferiti", "Indirizzo5", comodoIndirizzo)
    End Sub

    ''' <summary>
    ''' The station is chosen in frmSceltaStazione while it is shown modally. Labeltest is read only
    ''' after ShowDialog returns.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' tipo is set before the dialog opens, because frmSceltaStazione is given it as text.
        frmSceltaStazione.tipo.Text = 3
        ' frmSceltaStazione is used through its VB default instance. The same form object that
        ' just received tipo is the one shown here.
        frmSceltaStazione.ShowDialog()
        ' Only a Labeltest text other than "<Nome Stazione>" is stored as the slot's address. If
        ' it is still that text, nothing is saved for this slot.
        If Labeltest.Text <> "<Nome Stazione>" Then
            ' InputBox returns "" when cancelled: then neither the address nor a name is saved, and
            ' the slot stays as it was.
            Label12.Text = InputBox("Nome della stazione:", "Inserisci il nome della stazione", "Preferito1")
            ' The name is held only in Label12. A name typed as "0" is stored as Elemento1 = "0".
            ' The row, which tests Indirizzo1, then shows "0", while the main menus treat the slot
            ' as empty.
            If Label12.Text <> "" Then
                ' The address and name are saved together, so the row and the menus describe the
                ' same station. The row shows the new name on the next Timer1_Tick, and the menus
                ' change on OK or close.
                SaveSetting("SmartTuner", "Preferiti", "Indirizzo1", Labeltest.Text)
                SaveSetting("SmartTuner", "Preferiti", "Elemento1", Label12.Text)
            End If
        End If
        ' Labeltest is reset so the next change cannot pick up this click's address.
        Labeltest.Text = "<Nome Stazione>"
    End Sub

    ''' <summary>
    ''' Same as Button1_Click, for slot 2.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Slot 2's change button. It writes Indirizzo2 and Elemento2 and offers "Preferito2" as
        ' the default name.
        frmSceltaStazione.tipo.Text = 3
        frmSceltaStazione.ShowDialog()
        If Labeltest.Text <> "<Nome Stazione>" Then
            Label12.Text = InputBox("Nome della stazione:", "Inserisci il nome della stazione", "Preferito2")
            ' An empty answer from InputBox, whether from Cancel or a cleared box, leaves slot 2
            ' untouched.
            If Label12.Text <> "" Then
                SaveSetting("SmartTuner", "Preferiti", "Indirizzo2", Labeltest.Text)
                SaveSetting("SmartTuner", "Preferiti", "Elemento2", Label12.Text)
            End If
        End If
        ' The reset runs whether or not anything was saved.
        Labeltest.Text = "<Nome Stazione>"
    End Sub

    ''' <summary>
    ''' Slot 3's change button. It writes Indirizzo3 and Elemento3 and offers "Preferito3" as the
    ''' default name.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        frmSceltaStazione.tipo.Text = 3
        frmSceltaStazione.ShowDialog()
        If Labeltest.Text <> "<Nome Stazione>" Then
            Label12.Text = InputBox("Nome della stazione:", "Inserisci il nome della stazione", "Preferito3")
            ' An empty answer leaves slot 3 as it was. Otherwise both keys are replaced and Label6
            ' updates on the next tick.
            If Label12.Text <> "" Then
                SaveSetting("SmartTuner", "Preferiti", "Indirizzo3", Labeltest.Text)
                SaveSetting("SmartTuner", "Preferiti", "Elemento3", Label12.Text)
            End If
        End If
        Labeltest.Text = "<Nome Stazione>"
    End Sub

    ''' <summary>
    ''' Slot 4's change button. It writes Indirizzo4 and Elemento4 and offers "Preferito4" as the
    ''' default name.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        frmSceltaStazione.tipo.Text = 3
        frmSceltaStazione.ShowDialog()
        If Labeltest.Text <> "<Nome Stazione>" Then
            Label12.Text = InputBox("Nome della stazione:", "Inserisci il nome della stazione", "Preferito4")
            ' An empty answer leaves slot 4 as it was. Otherwise both keys are replaced and Label8
            ' updates on the next tick.
            If Label12.Text <> "" Then
                SaveSetting("SmartTuner", "Preferiti", "Indirizzo4", Labeltest.Text)
                SaveSetting("SmartTuner", "Preferiti", "Elemento4", Label12.Text)
            End If
        End If
        Labeltest.Text = "<Nome Stazione>"
    End Sub

    ''' <summary>
    ''' Slot 5's change button. It writes Indirizzo5 and Elemento5 and offers "Preferito5" as the
    ''' default name.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        frmSceltaStazione.tipo.Text = 3
        frmSceltaStazione.ShowDialog()
        If Labeltest.Text <> "<Nome Stazione>" Then
            Label12.Text = InputBox("Nome della stazione:", "Inserisci il nome della stazione", "Preferito5")
            ' An empty answer leaves slot 5 as it was. Otherwise both keys are replaced and
            ' Label10 updates on the next tick.
            If Label12.Text <> "" Then
                SaveSetting("SmartTuner", "Preferiti", "Indirizzo5", Labeltest.Text)
                SaveSetting("SmartTuner", "Preferiti", "Elemento5", Label12.Text)
            End If
        End If
        ' The reset runs on every path, so the next change button starts from the placeholder
        ' text.
        Labeltest.Text = "<Nome Stazione>"
    End Sub

End Class
