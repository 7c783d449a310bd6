Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'This code loads in the following settings
        CleanDir.Text = My.Settings.CleanSave
        ModdedDir.Text = My.Settings.ModdedSave
        User.Text = My.Settings.UserSave
        Pass.Text = My.Settings.PassSave
        IP.Text = My.Settings.IPSave
        ' The saved game is added as a list item, not set as the text, so the list starts with
        ' just that one entry.
        GameDir.Items.Add(My.Settings.GameSave)
        FolderDir.Text = My.Settings.FolderSave
    End Sub

    Private Sub ShowStatusBarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowStatusBarToolStripMenuItem.Click
        'Shows status bar
        StatusStrip1.Show()
    End Sub

    Private Sub HideStatusBarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HideStatusBarToolStripMenuItem.Click
        'Hides status bar
        StatusStrip1.Hide()
    End Sub

    Private Sub SaveCS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveCS.Click
        'Sets save path
        My.Settings.CleanSave = CleanDir.Text
        My.Settings.ModdedSave = ModdedDir.Text

    End Sub

    Private Sub ModdedBrowse_HelpRequest(ByVal sender As Object, ByVal e As System.EventArgs) Handles ModdedBrowse.HelpRequest

    End Sub

    'This button allows a browse dialog to come up to pick a folder for where modded maps are stored
    Private Sub ModdedBrowseButt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModdedBrowseButt.Click
        If ModdedBrowse.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ModdedDir.Text = ModdedBrowse.SelectedPath
        End If
    End Sub


    'This button allows a browse dialog to come up to pick a folder for where clean maps are stored
    Private Sub CleanBrowseButt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CleanBrowseButt.Click
        If CleanBrowse.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            CleanDir.Text = CleanBrowse.SelectedPath
        End If

    End Sub

    'This button will be the 'Go' button for the directory connecting for the local folders on the PC
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'Checks if inputted for if either mod or clean maps should show/open

        If CleanMapsChk.Checked = True Then
            CleanWB.Navigate(CleanDir.Text)
        End If
        If ModMapsChk.Checked = True Then
            ' Each pane is navigated only when its box is checked, so unchecked panes keep their
            ' old page.
            ModdedWB.Navigate(ModdedDir.Text)
        End If

    End Sub

    Private Sub GameDir_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GameDir.SelectedIndexChanged

    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    'This button builds the FTP address of the Xbox and opens it in the Xbox WebBrowser
    Private Sub ConnectXB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConnectXB.Click
        Dim user1, Pass1, IP1, CurrentDir1, GameFolder1 As String

        'trims the characters, also serves validation of checking
        user1 = Trim(User.Text)
        ' Trim removes only leading and trailing spaces, so an empty field still goes into the
        ' address as an empty part.
        Pass1 = Trim(Pass.Text)
        IP1 = Trim(IP.Text)
        CurrentDir1 = Trim(FolderDir.Text)
        GameFolder1 = Trim(GameDir.Text)

        'finally combines all trimmed texts to form the website for the Xbox and runs in the Web Browser
        StatusStrip1.Text = "ftp://" & Uri.EscapeDataString(user1) & ":" & Uri.EscapeDataString(Pass1) & "@" & IP1 & "/" & CurrentDir1 & "/games/" & GameFolder1 & "/maps"
        XboxWB.Navigate(StatusStrip1.Text)
    End Sub

    Private Sub SaveXBS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveXBS.Click
        My.Settings.UserSave = User.Text
        My.Settings.PassSave = Pass.Text
        My.Settings.IPSave = IP.Text
        My.Settings.GameSave = GameDir.Text
        My.Settings.FolderSave = FolderDir.Text
    End Sub

    'This deletes any of the settings and textbox inputs saved to My.Settings
    Private Sub DeleteAllSavedSettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteAllSavedSettingsToolStripMenuItem.Click
        ' Only the boxes are reset here. The saved values stay until one of the Save buttons is
        ' clicked.
        CleanDir.Text = My.Settings.CleanDelete
        ModdedDir.Text = My.Settings.ModdedDelete
        User.Text = My.Settings.UserDelete
        Pass.Text = My.Settings.PassDelete
        IP.Text = My.Settings.IPDelete
        GameDir.Text = My.Settings.GameDelete
        FolderDir.Text = My.Settings.FolderDelete
    End Sub

    Private Sub OptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsToolStripMenuItem.Click
        Dialog1.ShowDialog()
    End Sub

    'This section makes sure that a button is not needed to open the Xbox browser due to browsing in the same WebBrowser
    Private Sub ExternalToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExternalToolStripMenuItem1.Click
        ' Before Connect has run, this navigates to the strip's designer text instead of an FTP
        ' address.
        XboxWB.Navigate(StatusStrip1.Text)
    End Sub

    'These 2 sections are just in the case that a divider is changed to where a button is not present, but is needed...effectively this can be done in a menu item instead
    Private Sub CleanToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CleanToolStripMenuItem1.Click
        'This button allows a browse dialog to come up to pick a folder for where clean maps are stored
        If CleanBrowse.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            CleanDir.Text = CleanBrowse.SelectedPath
        End If
    End Sub

    Private Sub ModdedToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModdedToolStripMenuItem1.Click
        'This button allows a browse dialog to come up to pick a folder for where modded maps are stored
        ' This does the same as the browse button, for when the button is hidden by the divider.
        If ModdedBrowse.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ModdedDir.Text = ModdedBrowse.SelectedPath
        End If
    End Sub

    'These next 3 sections just refresh the WebBrowsers
    Private Sub CleanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CleanToolStripMenuItem.Click
        CleanWB.Refresh()
    End Sub

    Private Sub ModdedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModdedToolStripMenuItem.Click
        ModdedWB.Refresh()
    End Sub

    Private Sub XboxToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XboxToolStripMenuItem.Click
        XboxWB.Refresh()
    End Sub

    Private Sub StopToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopToolStripMenuItem.Click
        XboxWB.Stop()
    End Sub

    Private Sub Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Delete.Click
        ' With nothing selected, SelectedItem is Nothing and no entry is removed.
        GameDir.Items.Remove(GameDir.SelectedItem)
    End Sub

    Private Sub AboutFTPProToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutFTPProToolStripMenuItem.Click
        AboutBox1.ShowDialog()

    End Sub

End Class
