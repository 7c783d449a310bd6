Imports System.Windows.Forms
Imports IxviNor
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form1Tests

    ' Read on the UI thread only: My.Settings hooks its save to that thread's My.Application.
    Private Shared ReadOnly Property Settings As IxviNor.My.MySettings
        Get
            Return IxviNor.My.MySettings.Default
        End Get
    End Property

    Private Shared ReadOnly Property Forms As IxviNor.My.MyProject.MyForms
        Get
            Return IxviNor.My.MyProject.Forms
        End Get
    End Property

    ' Starts the program and hands its main window to the steps.
    Private Shared Sub Start(ByVal steps As Action(Of Form1))
        OnUi(Sub() RunProgram(IxviNor.My.MyProject.Application, Sub() steps(Forms.Form1)))
    End Sub

    ' Fills the Xbox boxes and clicks Configure Settings.
    Private Shared Sub Configure(ByVal f As Form1)
        f.IPAddress.Text = "127.0.0.1"
        f.UserName.Text = "xbox"
        f.Password.Text = "secret"
        f.GamesDirectory.Text = "E/Games"
        f.NameGames.Text = "Halo 2"
        f.Button1.PerformClick()
    End Sub

    <Fact>
    Sub StartShowsTheSavedSettings()
        OnUi(Sub()
                 Settings.TextSave = "127.0.0.1"
                 Settings.DirSave = "E/Games"
                 Settings.GameSave = "Halo 2"
                 Settings.UserSave = "xbox"
                 Settings.PassSave = "secret"
                 Settings.ModdedMapsSave = "/maps/modded"
             End Sub)
        Start(Sub(f)
                  Assert.Equal({"127.0.0.1", "E/Games", "Halo 2", "xbox", "secret", "/maps/modded"},
                               {f.IPAddress.Text, f.GamesDirectory.Text, f.NameGames.Text, f.UserName.Text, f.Password.Text, f.ModdedMaps.Text})
                  Assert.Equal("127.0.0.1", Settings.Load)
              End Sub)
    End Sub

    <Fact>
    Sub ConfigureSettingsBuildsTheAddressIntoInfo()
        Start(Sub(f)
                  Configure(f)
                  Assert.Equal("ftp://xbox:secret@127.0.0.1/E/Games/Halo 2/maps", f.Info.Text)
              End Sub)
    End Sub

    <Fact>
    Sub ConnectShowsDialog2OnlyWhenTheBoxesDifferFromInfo()
        Start(Sub(f)
                  Configure(f)
                  f.XBC.PerformClick()
                  Assert.False(Forms.Dialog2.Visible)
                  f.NameGames.Text = "Halo 2 Modded"
                  f.XBC.PerformClick()
                  Dim warning = Forms.Dialog2
                  Assert.True(warning.Visible)
                  warning.OkBut.PerformClick()
                  Assert.True(warning.IsDisposed)
              End Sub)
    End Sub

    <Fact>
    Sub BrowsePutsThePickedFolderIntoModdedMaps()
        Dim picked As String = IO.Path.GetTempPath().TrimEnd("/"c)
        Start(Sub(f)
                  f.BrowseModded.SelectedPath = picked
                  Answer("OK")
                  f.BrowseModdedBut.PerformClick()
                  Assert.Equal(picked, f.ModdedMaps.Text)
              End Sub)
    End Sub

    <Fact>
    Sub TypingTheIPKeepsItAndEnteringTheXboxSettingsKeepsEveryBoxAfterExitAndANewStart()
        Dim stamp As String = Guid.NewGuid().ToString("N")
        Start(Sub(f)
                  f.IPAddress.Text = "ip" & stamp
                  Assert.Equal("ip" & stamp, Settings.TextSave)
                  Assert.Equal("True", Settings.Load)
                  f.GamesDirectory.Text = "F/Games"
                  f.NameGames.Text = "game" & stamp
                  f.UserName.Text = "user" & stamp
                  f.Password.Text = "pass" & stamp
                  f.ModdedMaps.Text = "/maps" & stamp
                  f.ActiveControl = f.ModdedMaps
                  f.ActiveControl = f.UserName
                  Assert.Equal("ip" & stamp, Settings.Load)
                  f.ExitToolStripMenuItem.PerformClick()
              End Sub)
        OnUi(Sub() Settings.Reload())
        Start(Sub(f) Assert.Equal({"ip" & stamp, "F/Games", "game" & stamp, "user" & stamp, "pass" & stamp, "/maps" & stamp},
                                  {f.IPAddress.Text, f.GamesDirectory.Text, f.NameGames.Text, f.UserName.Text, f.Password.Text, f.ModdedMaps.Text}))
    End Sub

    <Fact>
    Sub OptionsNavigatorBarAndExit()
        Start(Sub(f)
                  Soon(Sub() Forms.Dialog1.OkBut.PerformClick())
                  f.ShowOptionsToolStripMenuItem.PerformClick()
                  Soon(Sub() Forms.Dialog1.CancelBut.PerformClick())
                  f.ShowOptionsToolStripMenuItem.PerformClick()
                  f.HideXboxNavigatorBarToolStripMenuItem.PerformClick()
                  Assert.False(f.StatusStrip1.Visible)
                  f.ShowXboxNavigaterBarToolStripMenuItem.PerformClick()
                  Assert.True(f.StatusStrip1.Visible)
                  f.ExitToolStripMenuItem.PerformClick()
                  Assert.True(f.IsDisposed)
              End Sub)
    End Sub
End Class
