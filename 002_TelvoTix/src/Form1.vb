''' <summary>
''' Acts as the main window: menu items and buttons show or hide ip_settings and usepass, open other
''' forms, and drive the two browser views localwb and xboxwb. ip_settings and usepass start hidden
''' and are shown only from their menu items, then hidden again by Button1 and Button2. Button5
''' fills comdir from a folder dialog, and the configure-directory menu item then sends localwb to
''' that path. The About and web address items hide this window before showing their form.
''' </summary>
Public Class Form1

    Friend games As String = "games"
    Dim f As String = "F/"
    Private Sub IPToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPToolStripMenuItem.Click
        ip_settings.Show()
    End Sub
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Hiding both on load means they first appear only when the IP or Username menu item is
        ' clicked.
        ip_settings.Hide()
        usepass.Hide()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ip_settings.Hide()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Close()
    End Sub

    Private Sub UsernameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsernameToolStripMenuItem.Click
        usepass.Show()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        usepass.Hide()
    End Sub
    Private Sub ConnectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConnectToolStripMenuItem.Click
        Form2.Show()
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Each browser is checked on its own, so one that cannot take focus is skipped while the
        ' other still steps back.
        If localwb.CanSelect Then
            localwb.GoBack()
        End If
        If xboxwb.CanSelect Then
            xboxwb.GoBack()
        End If
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If xboxwb.CanSelect Then
            xboxwb.GoForward()
        End If
        If localwb.CanSelect Then
            localwb.GoForward()
        End If
    End Sub
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' The window is hidden, not closed, so its controls keep their state while About is open.
        Me.Hide()
        About.Show()
    End Sub
    Private Sub WebAddressToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebAddressToolStripMenuItem.Click
        Me.Hide()
        Form3.Show()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        fb1.ShowDialog()
        ' The dialog's result is not checked, so comdir gets whatever path the dialog holds, even
        ' after a cancel.
        comdir.Text = fb1.SelectedPath
    End Sub

    Private Sub ConfigureComputerDirectoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigureComputerDirectoryToolStripMenuItem.Click
        ' The comdir text is used as given, whether it was typed in or filled by Button5.
        localwb.Navigate(comdir.Text)
    End Sub

    Private Sub copy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub menu_copy_paste_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles menu_copy_paste.Opening

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Form4.Show()
    End Sub
End Class
