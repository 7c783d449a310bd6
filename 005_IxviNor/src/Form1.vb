Imports Microsoft.Win32
Imports System.Net
Imports System.ComponentModel
Imports System.Net.Sockets
Public Class Form1
    Private Sub LocalWB_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles LocalWB.DocumentCompleted

    End Sub

    Private Sub ShowOptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowOptionsToolStripMenuItem.Click
        ' Dialog1 opens modally, so this form takes no input until that dialog closes.
        Dialog1.ShowDialog()

    End Sub

 
    Private Sub XBC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XBC.Click

        ' This navigates to whatever Info holds before the check below, so the pane loads even
        ' when the check then fails.
        XboxWB.Navigate(Info.Text)

        ' The fields are read when the button is clicked, so any edit made after Configure
        ' Settings makes the rebuilt address differ from Info.
        Dim IPA As String = IPAddress.Text
        Dim UN As String = UserName.Text
        Dim PW As String = Password.Text
        Dim PF As String = GamesDirectory.Text
        Dim GN As String = NameGames.Text

        ' The address is rebuilt from the current fields and compared with the one Configure
        ' Settings stored. Any field edited since then, or no configure at all, sends this to
        ' Dialog2, shown modeless.
        If Info.Text = "ftp://" & Uri.EscapeDataString(UN) & ":" & Uri.EscapeDataString(PW) & "@" & IPA & "/" & PF & "/" & GN & "/maps" Then
            ' On a match nothing more is needed, because XboxWB was already sent to Info's address
            ' above.
            Exit Sub
        Else
            Dialog2.Show()
            Exit Sub
        End If
       

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    ''' <summary>
    ''' Both this and XBC_Click build the address the same way. Change one format and the check in
    ''' XBC_Click always fails.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim IPA As String = IPAddress.Text
        Dim UN As String = UserName.Text
        Dim PW As String = Password.Text
        Dim PF As String = GamesDirectory.Text
        Dim GN As String = NameGames.Text

        Info.Text = "ftp://" & Uri.EscapeDataString(UN) & ":" & Uri.EscapeDataString(PW) & "@" & IPA & "/" & PF & "/" & GN & "/maps"
    End Sub

    Private Sub BrowseModdedBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrowseModdedBut.Click
        ' Only an OK result updates ModdedMaps; cancelling the folder picker leaves the previous
        ' path in place.
        If BrowseModded.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ModdedMaps.Text = BrowseModded.SelectedPath
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ShowXboxNavigaterBarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowXboxNavigaterBarToolStripMenuItem.Click
        ' StatusStrip1 holds Info, the label showing the built address.
        StatusStrip1.Show()
    End Sub

    Private Sub HideXboxNavigatorBarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HideXboxNavigatorBarToolStripMenuItem.Click
        ' Hiding the strip only hides Info from view; XBC_Click still reads Info.Text for its
        ' check.
        StatusStrip1.Hide()
    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each field is restored from the user setting that GroupBox2_Enter writes, so values
        ' saved in an earlier session reappear here; Info itself is not restored.
        IPAddress.Text = My.Settings.TextSave
        GamesDirectory.Text = My.Settings.DirSave
        NameGames.Text = My.Settings.GameSave
        UserName.Text = My.Settings.UserSave
        Password.Text = My.Settings.PassSave
        ModdedMaps.Text = My.Settings.ModdedMapsSave
        My.Settings.Load = My.Settings.TextSave
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Calling Close here closes the form the same way as its window's close button.
        Me.Close()
    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter
        ' Entering GroupBox2 copies every field into the settings Form1_Load reads back, so a
        ' field edited without focus later entering GroupBox2 is not copied, except IPAddress.
        My.Settings.TextSave = IPAddress.Text
        My.Settings.DirSave = GamesDirectory.Text
        My.Settings.GameSave = NameGames.Text
        My.Settings.UserSave = UserName.Text
        My.Settings.PassSave = Password.Text
        My.Settings.ModdedMapsSave = ModdedMaps.Text
        My.Settings.Load = My.Settings.TextSave
    End Sub

    Private Sub GamesDirectory_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GamesDirectory.SelectedIndexChanged

    End Sub

    Private Sub IPAddress_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPAddress.TextChanged
        ' IPAddress is copied into its setting on every text change, so it is kept even when
        ' GroupBox2 is never entered.
        My.Settings.TextSave = IPAddress.Text
        My.Settings.Load = (My.Settings.TextSave = IPAddress.Text)
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' ModdedMaps normally holds the folder picked through BrowseModdedBut, so LocalWB is
        ' pointed at that local folder path.
        LocalWB.Navigate(ModdedMaps.Text)
    End Sub
End Class
