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
    Private Shared Sub Configure(ByVal f As Form1, ByVal stamp As String)
        f.IPAddress.Text = "ip" & stamp
        f.UserName.Text = "user" & stamp
        f.Password.Text = "pass" & stamp
        f.GamesDirectory.Text = "F/Games"
        f.NameGames.Items.Item(0) = "game" & stamp
        f.NameGames.Text = "game" & stamp
        f.Button1.PerformClick()
    End Sub

    <Fact>
    Sub StartShowsTheSavedSettings()
        OnUi(Sub()
                 Settings.IPSave = "127.0.0.1"
                 Settings.UserSave = "xbox"
                 Settings.PassSave = "secret"
                 Settings.DirSave = "E/Games"
                 Settings.GameSave = "Halo 2"
                 Settings.GameNamesSave = "Halo 2 Clean"
                 Settings.ModdedMapsSave = "/maps/modded"
                 Settings.TextSave = "Halo 2 Modded"
             End Sub)
        Start(Sub(f)
                  Assert.Equal({"127.0.0.1", "xbox", "secret", "E/Games", "Halo 2", "/maps/modded"},
                               {f.IPAddress.Text, f.UserName.Text, f.Password.Text, f.GamesDirectory.Text, f.NameGames.Text, f.ModdedMaps.Text})
                  Assert.Equal({"Halo 2 Clean"}, f.NameGames.Items.Cast(Of String)())
                  Assert.Equal("Halo 2 Modded", Forms.Dialog1.GameNames.Text)
              End Sub)
    End Sub

    <Fact>
    Sub ConfigureSettingsBuildsTheAddressAndKeepsTheBoxesAfterExitAndANewStart()
        Dim stamp As String = Guid.NewGuid().ToString("N")
        Start(Sub(f)
                  Configure(f, stamp)
                  Assert.Equal("ftp://user" & stamp & ":pass" & stamp & "@ip" & stamp & "/F/Games/game" & stamp & "/maps", f.Info.Text)
                  f.ExitToolStripMenuItem.PerformClick()
              End Sub)
        OnUi(Sub() Settings.Reload())
        Start(Sub(f)
                  Assert.Equal({"ip" & stamp, "user" & stamp, "pass" & stamp, "F/Games", "game" & stamp},
                               {f.IPAddress.Text, f.UserName.Text, f.Password.Text, f.GamesDirectory.Text, f.NameGames.Text})
                  Assert.Equal({"game" & stamp}, f.NameGames.Items.Cast(Of String)())
                  f.NameGames.SelectedIndex = 0
                  f.Delete.PerformClick()
                  f.UserName.Text = "emptied" & stamp
                  f.Button1.PerformClick()
                  Assert.Equal({"", "emptied" & stamp}, {Settings.GameNamesSave, Settings.UserSave})
              End Sub)
    End Sub

    <Fact>
    Sub ConnectShowsDialog2OnlyWhenTheBoxesNoLongerGiveTheConfiguredAddress()
        Start(Sub(f)
                  f.XBC.PerformClick()
                  Assert.True(Forms.Dialog2.Visible)
                  Forms.Dialog2.OkBut.PerformClick()
                  Configure(f, "1")
                  f.XBC.PerformClick()
                  Assert.False(Forms.Dialog2.Visible)
                  f.Password.Text = "changed"
                  f.XBC.PerformClick()
                  Assert.True(Forms.Dialog2.Visible)
              End Sub)
    End Sub

    <Fact>
    Sub GoKeepsTheModdedMapsFolder()
        Start(Sub(f)
                  f.ModdedMaps.Text = "/maps/go"
                  f.Button2.PerformClick()
                  Assert.Equal("/maps/go", Settings.ModdedMapsSave)
              End Sub)
    End Sub

    <Fact>
    Sub BrowsePutsThePickedFolderIntoModdedMaps()
        Dim picked As String = IO.Path.GetTempPath().TrimEnd("/"c)
        Start(Sub(f)
                  f.ModdedMaps.Text = ""
                  f.BrowseModded.SelectedPath = picked
                  Answer("OK")
                  f.BrowseModdedBut.PerformClick()
                  Assert.Equal(picked, f.ModdedMaps.Text)
              End Sub)
    End Sub

    <Fact>
    Sub DeleteSelectedItemsRemovesTheSelectedName()
        Start(Sub(f)
                  f.NameGames.Items.AddRange({"Delete me", "Keep me"})
                  f.NameGames.SelectedItem = "Delete me"
                  f.Delete.PerformClick()
                  Assert.DoesNotContain("Delete me", f.NameGames.Items.Cast(Of String)())
                  Assert.Contains("Keep me", f.NameGames.Items.Cast(Of String)())
              End Sub)
    End Sub

    <Fact>
    Sub OptionsSavesANameIntoTheListAndBackIntoGameNamesAfterANewStart()
        Dim name As String = "Halo " & Guid.NewGuid().ToString("N")
        Start(Sub(f)
                  Soon(Sub()
                           Forms.Dialog1.GameNames.Text = name
                           Forms.Dialog1.SaveBut.PerformClick()
                           Forms.Dialog1.OkBut.PerformClick()
                       End Sub)
                  f.ShowOptionsToolStripMenuItem.PerformClick()
                  Assert.Contains(name, f.NameGames.Items.Cast(Of String)())
                  Soon(Sub() Forms.Dialog1.CancelBut.PerformClick())
                  f.ShowOptionsToolStripMenuItem.PerformClick()
                  f.ExitToolStripMenuItem.PerformClick()
              End Sub)
        OnUi(Sub()
                 Settings.Reload()
                 Forms.Dialog1.GameNames.Text = ""
             End Sub)
        Start(Sub(f) Assert.Equal(name, Forms.Dialog1.GameNames.Text))
    End Sub

    <Fact>
    Sub NavigatorBarAboutAndExitWhichSavesTheSettings()
        Start(Sub(f)
                  f.HideXboxNavigatorBarToolStripMenuItem.PerformClick()
                  Assert.False(f.StatusStrip1.Visible)
                  f.ShowXboxNavigaterBarToolStripMenuItem.PerformClick()
                  Assert.True(f.StatusStrip1.Visible)
                  f.AboutFTPProToolStripMenuItem.PerformClick()
                  Assert.Equal("IxviNor", Forms.AboutBox1.LabelProductName.Text)
                  Forms.AboutBox1.OKButton.PerformClick()
                  Settings.ModdedMapsSave = "/maps/exit"
                  f.ExitToolStripMenuItem.PerformClick()
                  Assert.True(f.IsDisposed)
              End Sub)
        OnUi(Sub()
                 Settings.Reload()
                 Assert.Equal("/maps/exit", Settings.ModdedMapsSave)
             End Sub)
    End Sub
End Class
