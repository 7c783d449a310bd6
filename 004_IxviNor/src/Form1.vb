''' <summary>
''' A connection form that builds an FTP address from the entered console IP, user name, password,
''' games directory and game name, then points one web browser control at that address and another
''' at a local folder path. Configure Settings (Button1) writes the address into Info.Text and
''' copies the field values into My.Settings, and Form1_Load reads those settings back into the
''' fields on the next start. Connecting reads Info.Text, so it has to follow a configure step to
''' have an address. Button2 is the only handler that saves the local folder path.
''' </summary>
Public Class Form1

    Private Sub LocalWB_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles LocalWB.DocumentCompleted


    End Sub

    ''' <summary>
    ''' Opens Dialog1 modally, so this form waits until it closes. Its GameNames box was already
    ''' filled from TextSave in Form1_Load.
    ''' </summary>
    Private Sub ShowOptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowOptionsToolStripMenuItem.Click
        Dialog1.ShowDialog()
    End Sub

    Private Sub XBC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XBC.Click

        ' Navigates to the address last built by Configure Settings, not one built from the fields
        ' as they stand now. Info.Text stays empty until Configure Settings has been clicked.
        XboxWB.Navigate(Info.Text)
        ' The address is rebuilt from the current field values only to check whether the stored
        ' one is stale. Navigation has already started with the old address by this point.
        Dim IP As String = IPAddress.Text

        Dim Human As String = UserName.Text

        Dim Secret As String = Password.Text

        Dim GameDirectory As String
        GameDirectory = GamesDirectory.Text
        Dim GameName As String
        GameName = NameGames.Text

        Dim xbox360Link As String = Info.Text


        ' Must be built in exactly the same format as in Button1_Click. Otherwise the two never
        ' match and Dialog2 appears on every connect.
        Dim testLink As String = "ftp://" & Uri.EscapeDataString(Human) & ":" & Uri.EscapeDataString(Secret) & "@" & IP & "/" & GameDirectory & "/" & GameName & "/maps"
        'in the future, will have added the modded directory, needs to be revised properly
        If Not xbox360Link = testLink Then
            ' Show is modeless, so the mismatch notice does not block this form or the navigation
            ' already under way.
            Dialog2.Show()
        End If
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    ''' <summary>
    ''' Builds the FTP address into Info.Text and saves every connection field. The local folder
    ''' path and Dialog1 text are not saved here.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim IP As String = IPAddress.Text
        Dim Human As String = UserName.Text
        Dim Secret As String = Password.Text
        Dim GameDirectory As String = GamesDirectory.Text
        Dim GameName As String = NameGames.Text
        Info.Text = "ftp://" & Uri.EscapeDataString(Human) & ":" & Uri.EscapeDataString(Secret) & "@" & IP & "/" & GameDirectory & "/" & GameName & "/maps"
        'Save System'
        My.Settings.IPSave = IPAddress.Text
        ' Only the first list entry is kept, and Form1_Load adds it back as the single item. An
        ' emptied list keeps an empty entry, as on the first start.
        My.Settings.GameNamesSave = If(NameGames.Items.Count > 0, CStr(NameGames.Items.Item(0)), "")
        ' The game box text is saved separately from the list entry, so a typed name that was
        ' never added to the list still comes back on load.
        My.Settings.GameSave = NameGames.Text
        My.Settings.UserSave = UserName.Text
        My.Settings.PassSave = Password.Text

        My.Settings.DirSave = GamesDirectory.Text

    End Sub

    Private Sub BrowseModdedBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrowseModdedBut.Click

        ' A cancelled folder dialog leaves the current path unchanged.
        If BrowseModded.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ModdedMaps.Text = BrowseModded.SelectedPath
        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub ShowXboxNavigaterBarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowXboxNavigaterBarToolStripMenuItem.Click
        StatusStrip1.Show()
    End Sub

    Private Sub HideXboxNavigatorBarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HideXboxNavigatorBarToolStripMenuItem.Click
        StatusStrip1.Hide()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Load Saved Settings
        Dialog1.GameNames.Text = My.Settings.TextSave
        IPAddress.Text = My.Settings.IPSave
        ' The saved entry is added even when it is empty, so the list always starts with exactly
        ' one item.
        NameGames.Items.Add(My.Settings.GameNamesSave)
        ModdedMaps.Text = My.Settings.ModdedMapsSave
        UserName.Text = My.Settings.UserSave
        Password.Text = My.Settings.PassSave
        ' Setting Text after adding the item restores the saved game name even when it differs
        ' from the list entry.
        NameGames.Text = My.Settings.GameSave
        GamesDirectory.Text = My.Settings.DirSave

    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Close()
    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub

    Private Sub GamesDirectory_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GamesDirectory.SelectedIndexChanged

    End Sub

    Private Sub IPAddress_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPAddress.TextChanged

    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' This is the only handler that stores ModdedMapsSave. A folder that is picked but never shown
    ''' here is not remembered.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'browser step
        LocalWB.Navigate(ModdedMaps.Text)
        'End of Browser Step 1
        'Save System 
        My.Settings.ModdedMapsSave = ModdedMaps.Text
    End Sub

    Private Sub XboxWB_Navigating(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserNavigatingEventArgs) Handles XboxWB.Navigating

    End Sub

    Private Sub ToolStripStatusLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub NameGames_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NameGames.MouseDoubleClick

    End Sub

    Private Sub NameGames_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NameGames.SelectedIndexChanged

    End Sub



    ''The Browsers Clicks
    Private Sub ConnectToXboxToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConnectToXboxToolStripMenuItem.Click
        ' The status-bar address is empty until Configure Settings has been clicked in this
        ' session.
        XboxWB.Navigate(Info.Text)
    End Sub

    Private Sub ShowComputerDirectoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowComputerDirectoryToolStripMenuItem.Click
        ' Shows the folder from the menu without saving the path.
        LocalWB.Navigate(ModdedMaps.Text)
    End Sub

    Private Sub Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Delete.Click
        ' Only the selected entry is removed. The next Configure Settings then saves whatever
        ' entry is first.
        NameGames.Items.Remove(NameGames.SelectedItem)
    End Sub

    Private Sub AboutFTPProToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutFTPProToolStripMenuItem.Click
        AboutBox1.Show()
    End Sub

    Private Sub ModdedMaps_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModdedMaps.TextChanged

    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click

    End Sub
End Class
