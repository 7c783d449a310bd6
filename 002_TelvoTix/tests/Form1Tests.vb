Imports System.Windows.Forms
Imports TelvoTix
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form1Tests

    ' Starts the program and hands its main window to the steps.
    Private Shared Sub Start(ByVal steps As Action(Of Form1))
        OnUi(Sub() RunProgram(TelvoTix.My.MyProject.Application, Sub() steps(TelvoTix.My.MyProject.Forms.Form1)))
    End Sub

    <Fact>
    Sub StartHidesBothSettingsPanels()
        Start(Sub(f)
                  Assert.True(f.Visible)
                  Assert.False(f.ip_settings.Visible)
                  Assert.False(f.usepass.Visible)
              End Sub)
    End Sub

    <Fact>
    Sub ConfigureMenuItemsShowThePanelsAndTheirButtonsHideThem()
        Start(Sub(f)
                  f.IPToolStripMenuItem.PerformClick()
                  Assert.True(f.ip_settings.Visible)
                  f.Button1.PerformClick()
                  Assert.False(f.ip_settings.Visible)
                  f.UsernameToolStripMenuItem.PerformClick()
                  Assert.True(f.usepass.Visible)
                  f.Button2.PerformClick()
                  Assert.False(f.usepass.Visible)
              End Sub)
    End Sub

    <Fact>
    Sub ConnectBuildsTheAddressFromATypedFolderOrElseThePickedOne()
        Start(Sub(f)
                  f.user.Text = "xbox"
                  f.pass.Text = "secret"
                  f.ip.Text = "127.0.0.1"
                  f.ComboBox1.SelectedItem = "E/"
                  f.gn.SelectedItem = "Halo 2"
                  f.gnc.Text = "Halo 2 Mine"
                  f.ConnectToolStripMenuItem.PerformClick()
                  Dim connect = TelvoTix.My.MyProject.Forms.Form2
                  Assert.Equal("ftp://xbox:secret@127.0.0.1/E/games/Halo 2 Mine/maps", connect.Address.Text)
                  connect.ConnectBut.PerformClick()
                  Assert.True(connect.IsDisposed)
                  f.gnc.Text = ""
                  f.ComboBox1.SelectedItem = "G/"
                  f.ConnectToolStripMenuItem.PerformClick()
                  Assert.Equal("ftp://xbox:secret@127.0.0.1/G/games/Halo 2/maps", TelvoTix.My.MyProject.Forms.Form2.Address.Text)
              End Sub)
    End Sub

    <Fact>
    Sub BrowsePutsThePickedFolderIntoComdir()
        Dim picked As String = IO.Path.GetTempPath().TrimEnd("/"c)
        Start(Sub(f)
                  f.fb1.SelectedPath = picked
                  Answer("OK")
                  f.Button5.PerformClick()
                  Assert.Equal(picked, f.comdir.Text)
              End Sub)
    End Sub

    <Fact>
    Sub WebBrowserAndAboutHideForm1UntilTheyCloseAndControlsOpensForm4()
        Start(Sub(f)
                  f.WebAddressToolStripMenuItem.PerformClick()
                  Assert.False(f.Visible)
                  Assert.True(TelvoTix.My.MyProject.Forms.Form3.Visible)
                  TelvoTix.My.MyProject.Forms.Form3.Close()
                  Assert.True(f.Visible)
                  f.AboutToolStripMenuItem.PerformClick()
                  Assert.False(f.Visible)
                  TelvoTix.My.MyProject.Forms.About.OKButton.PerformClick()
                  Assert.True(f.Visible)
                  f.Button6.PerformClick()
                  Dim controls = TelvoTix.My.MyProject.Forms.Form4
                  Assert.True(controls.Visible)
                  controls.CloseBut.PerformClick()
                  Assert.True(controls.IsDisposed)
              End Sub)
    End Sub

    <Fact>
    Sub ExitEndsTheProgram()
        Start(Sub(f)
                  f.ExitToolStripMenuItem.PerformClick()
                  Assert.True(f.IsDisposed)
              End Sub)
    End Sub
End Class
