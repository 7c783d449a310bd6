Imports System.Windows.Forms
Imports WeldaVel
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form1Tests
    ' Read on the UI thread only: My.Settings hooks its save to that thread's My.Application.
    Private Shared ReadOnly Property Settings As WeldaVel.My.MySettings
        Get
            Return WeldaVel.My.MySettings.Default
        End Get
    End Property

    ' Starts the program and hands its main window to the steps.
    Private Shared Sub Start(ByVal steps As Action(Of Form1))
        OnUi(Sub() RunProgram(WeldaVel.My.MyProject.Application, Sub() steps(WeldaVel.My.MyProject.Forms.Form1)))
    End Sub

    <Fact>
    Sub StartShowsTheSavedSettings()
        OnUi(Sub()
                 Settings.CleanSave = "/maps/clean"
                 Settings.ModdedSave = "/maps/modded"
                 Settings.UserSave = "xbox"
                 Settings.PassSave = "secret"
                 Settings.IPSave = "127.0.0.1"
                 Settings.GameSave = "Halo 2"
                 Settings.FolderSave = "E/"
             End Sub)
        Start(Sub(f)
                  Assert.Equal({"/maps/clean", "/maps/modded", "xbox", "secret", "127.0.0.1", "E/"},
                               {f.CleanDir.Text, f.ModdedDir.Text, f.User.Text, f.Pass.Text, f.IP.Text, f.FolderDir.Text})
                  Assert.Equal({"Halo 2"}, f.GameDir.Items.Cast(Of String)())
              End Sub)
    End Sub

    <Fact>
    Sub BothSaveButtonsKeepTheBoxesAfterExitAndANewStart()
        Dim stamp As String = Guid.NewGuid().ToString("N")
        Start(Sub(f)
                  f.CleanDir.Text = "/clean" & stamp
                  f.ModdedDir.Text = "/modded" & stamp
                  f.SaveCS.PerformClick()
                  f.User.Text = "user" & stamp
                  f.Pass.Text = "pass" & stamp
                  f.IP.Text = "ip" & stamp
                  f.GameDir.SelectedIndex = 0
                  f.Delete.PerformClick()
                  f.GameDir.Text = "game" & stamp
                  f.FolderDir.Text = "F/"
                  f.SaveXBS.PerformClick()
                  f.ExitToolStripMenuItem.PerformClick()
              End Sub)
        OnUi(Sub() Settings.Reload())
        Start(Sub(f)
                  Assert.Equal({"/clean" & stamp, "/modded" & stamp, "user" & stamp, "pass" & stamp, "ip" & stamp, "F/"},
                               {f.CleanDir.Text, f.ModdedDir.Text, f.User.Text, f.Pass.Text, f.IP.Text, f.FolderDir.Text})
                  Assert.Equal({"game" & stamp}, f.GameDir.Items.Cast(Of String)())
              End Sub)
    End Sub

    <Fact>
    Sub ConnectBuildsTheFtpAddressFromTheTrimmedBoxes()
        Start(Sub(f)
                  f.User.Text = " xbox "
                  f.Pass.Text = "xbox"
                  f.IP.Text = " 127.0.0.1"
                  f.FolderDir.Text = "E/ "
                  f.GameDir.Text = "Halo 2 "
                  f.ConnectXB.PerformClick()
                  Assert.Equal("ftp://xbox:xbox@127.0.0.1/E//games/Halo 2/maps", f.StatusStrip1.Text)
              End Sub)
    End Sub

    <Fact>
    Sub BrowseButtonsAndLocalMenuItemsPutThePickedFolderIntoTheirBox()
        Dim picked As String = IO.Path.GetTempPath().TrimEnd("/"c)
        Start(Sub(f)
                  For Each pick In {(f.CleanBrowse, CType(f.CleanBrowseButt, Object), f.CleanDir),
                                    (f.ModdedBrowse, f.ModdedBrowseButt, f.ModdedDir),
                                    (f.CleanBrowse, f.CleanToolStripMenuItem1, f.CleanDir),
                                    (f.ModdedBrowse, f.ModdedToolStripMenuItem1, f.ModdedDir)}
                      pick.Item1.SelectedPath = picked
                      pick.Item3.Text = ""
                      Answer("OK")
                      pick.Item2.PerformClick()
                      Assert.Equal(picked, pick.Item3.Text)
                  Next
              End Sub)
    End Sub

    <Fact>
    Sub OptionsDialogSavesAGameNameIntoTheListAndOkAndCancelCloseIt()
        Start(Sub(f)
                  Dim dialog = WeldaVel.My.MyProject.Forms.Dialog1
                  Dim shownAfterSave As Boolean
                  Soon(Sub()
                           dialog.GameName.Text = "Halo 2 Modded"
                           dialog.SaveBut.PerformClick()
                           shownAfterSave = dialog.Visible
                           dialog.OkBut.PerformClick()
                       End Sub)
                  f.OptionsToolStripMenuItem.PerformClick()
                  Assert.True(shownAfterSave)
                  Assert.Equal("Halo 2 Modded", f.GameDir.Items(f.GameDir.Items.Count - 1))
                  Assert.Equal("Halo 2 Modded", Settings.OptGameSave)
                  Soon(Sub() WeldaVel.My.MyProject.Forms.Dialog1.CancelBut.PerformClick())
                  f.OptionsToolStripMenuItem.PerformClick()
                  Assert.False(WeldaVel.My.MyProject.Forms.Dialog1.Visible)
              End Sub)
    End Sub

    <Fact>
    Sub DeleteGameEntryRemovesTheSelectedEntry()
        Start(Sub(f)
                  f.GameDir.Items.AddRange({"Delete me", "Keep me"})
                  f.GameDir.SelectedItem = "Delete me"
                  f.Delete.PerformClick()
                  Assert.DoesNotContain("Delete me", f.GameDir.Items.Cast(Of String)())
                  Assert.Contains("Keep me", f.GameDir.Items.Cast(Of String)())
              End Sub)
    End Sub

    <Fact>
    Sub DeleteAllSavedSettingsResetsTheBoxesToTheDeleteSettings()
        OnUi(Sub()
                 Settings.CleanDelete = "clean?"
                 Settings.ModdedDelete = "modded?"
                 Settings.UserDelete = "user?"
                 Settings.PassDelete = "pass?"
                 Settings.IPDelete = "ip?"
                 Settings.GameDelete = "game?"
                 Settings.FolderDelete = "folder?"
             End Sub)
        Start(Sub(f)
                  f.GameDir.SelectedIndex = 0
                  f.Delete.PerformClick()
                  f.DeleteAllSavedSettingsToolStripMenuItem.PerformClick()
                  Assert.Equal({"clean?", "modded?", "user?", "pass?", "ip?", "folder?", "game?"},
                               {f.CleanDir.Text, f.ModdedDir.Text, f.User.Text, f.Pass.Text, f.IP.Text, f.FolderDir.Text, f.GameDir.Text})
              End Sub)
    End Sub

    <Fact>
    Sub StatusBarMenuItemsHideAndShowIt()
        Start(Sub(f)
                  f.HideStatusBarToolStripMenuItem.PerformClick()
                  Assert.False(f.StatusStrip1.Visible)
                  f.ShowStatusBarToolStripMenuItem.PerformClick()
                  Assert.True(f.StatusStrip1.Visible)
              End Sub)
    End Sub

    <Fact>
    Sub AboutOpensAboutBox1AndExitEndsTheProgram()
        Start(Sub(f)
                  Dim about As String = Nothing
                  Soon(Sub()
                           about = WeldaVel.My.MyProject.Forms.AboutBox1.LabelProductName.Text
                           WeldaVel.My.MyProject.Forms.AboutBox1.OKButton.PerformClick()
                       End Sub)
                  f.AboutFTPProToolStripMenuItem.PerformClick()
                  Assert.Equal("WeldaVel", about)
                  Assert.False(WeldaVel.My.MyProject.Forms.AboutBox1.Visible)
                  f.ExitToolStripMenuItem.PerformClick()
                  Assert.True(f.IsDisposed)
              End Sub)
    End Sub
End Class
