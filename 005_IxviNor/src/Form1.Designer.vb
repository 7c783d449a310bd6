<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.LocalWB = New System.Windows.Forms.WebBrowser()
        Me.XboxWB = New System.Windows.Forms.WebBrowser()
        Me.BrowseClean = New System.Windows.Forms.FolderBrowserDialog()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ModdedMaps = New System.Windows.Forms.TextBox()
        Me.UseModdedMaps = New System.Windows.Forms.RadioButton()
        Me.BrowseModdedBut = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccessToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.XboxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConnectToXboxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComputerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowComputerDirectoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowOptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowXboxNavigaterBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HideXboxNavigatorBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutFTPProToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WantToJoinTheFTPProBuildToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Password = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.UserName = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.NameGames = New System.Windows.Forms.ComboBox()
        Me.IPAddress = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GamesDirectory = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.XBC = New System.Windows.Forms.Button()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.BrowseModded = New System.Windows.Forms.FolderBrowserDialog()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.Info = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.SplitContainer1)
        Me.Panel1.Location = New System.Drawing.Point(12, 159)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(797, 484)
        Me.Panel1.TabIndex = 0
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.LocalWB)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.XboxWB)
        Me.SplitContainer1.Size = New System.Drawing.Size(797, 484)
        Me.SplitContainer1.SplitterDistance = 389
        Me.SplitContainer1.TabIndex = 0
        '
        'LocalWB
        '
        Me.LocalWB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LocalWB.Location = New System.Drawing.Point(0, 0)
        Me.LocalWB.MinimumSize = New System.Drawing.Size(20, 20)
        Me.LocalWB.Name = "LocalWB"
        Me.LocalWB.Size = New System.Drawing.Size(389, 484)
        Me.LocalWB.TabIndex = 0
        '
        'XboxWB
        '
        Me.XboxWB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XboxWB.Location = New System.Drawing.Point(0, 0)
        Me.XboxWB.MinimumSize = New System.Drawing.Size(20, 20)
        Me.XboxWB.Name = "XboxWB"
        Me.XboxWB.Size = New System.Drawing.Size(404, 484)
        Me.XboxWB.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.ModdedMaps)
        Me.GroupBox1.Controls.Add(Me.UseModdedMaps)
        Me.GroupBox1.Controls.Add(Me.BrowseModdedBut)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(389, 126)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Computer Settings"
        '
        'ModdedMaps
        '
        Me.ModdedMaps.Location = New System.Drawing.Point(260, 21)
        Me.ModdedMaps.Name = "ModdedMaps"
        Me.ModdedMaps.Size = New System.Drawing.Size(123, 20)
        Me.ModdedMaps.TabIndex = 4
        '
        'UseModdedMaps
        '
        Me.UseModdedMaps.AutoSize = True
        Me.UseModdedMaps.Location = New System.Drawing.Point(139, 22)
        Me.UseModdedMaps.Name = "UseModdedMaps"
        Me.UseModdedMaps.Size = New System.Drawing.Size(115, 17)
        Me.UseModdedMaps.TabIndex = 2
        Me.UseModdedMaps.TabStop = True
        Me.UseModdedMaps.Text = "Use Modded Maps"
        Me.UseModdedMaps.UseVisualStyleBackColor = True
        '
        'BrowseModdedBut
        '
        Me.BrowseModdedBut.Location = New System.Drawing.Point(6, 19)
        Me.BrowseModdedBut.Name = "BrowseModdedBut"
        Me.BrowseModdedBut.Size = New System.Drawing.Size(127, 23)
        Me.BrowseModdedBut.TabIndex = 0
        Me.BrowseModdedBut.Text = "Browse (Modded Maps)"
        Me.BrowseModdedBut.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.AccessToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(821, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(109, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'AccessToolStripMenuItem
        '
        Me.AccessToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.XboxToolStripMenuItem, Me.ComputerToolStripMenuItem})
        Me.AccessToolStripMenuItem.Name = "AccessToolStripMenuItem"
        Me.AccessToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.AccessToolStripMenuItem.Text = "Access"
        '
        'XboxToolStripMenuItem
        '
        Me.XboxToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConnectToXboxToolStripMenuItem})
        Me.XboxToolStripMenuItem.Name = "XboxToolStripMenuItem"
        Me.XboxToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.XboxToolStripMenuItem.Text = "Xbox"
        '
        'ConnectToXboxToolStripMenuItem
        '
        Me.ConnectToXboxToolStripMenuItem.Name = "ConnectToXboxToolStripMenuItem"
        Me.ConnectToXboxToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.ConnectToXboxToolStripMenuItem.Text = "Connect To Xbox"
        '
        'ComputerToolStripMenuItem
        '
        Me.ComputerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowComputerDirectoryToolStripMenuItem})
        Me.ComputerToolStripMenuItem.Name = "ComputerToolStripMenuItem"
        Me.ComputerToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.ComputerToolStripMenuItem.Text = "Computer"
        '
        'ShowComputerDirectoryToolStripMenuItem
        '
        Me.ShowComputerDirectoryToolStripMenuItem.Name = "ShowComputerDirectoryToolStripMenuItem"
        Me.ShowComputerDirectoryToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.ShowComputerDirectoryToolStripMenuItem.Text = "Show Computer Directory"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowOptionsToolStripMenuItem, Me.ShowXboxNavigaterBarToolStripMenuItem, Me.HideXboxNavigatorBarToolStripMenuItem})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(63, 20)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'ShowOptionsToolStripMenuItem
        '
        Me.ShowOptionsToolStripMenuItem.Name = "ShowOptionsToolStripMenuItem"
        Me.ShowOptionsToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.ShowOptionsToolStripMenuItem.Text = "FTP Pro Options"
        '
        'ShowXboxNavigaterBarToolStripMenuItem
        '
        Me.ShowXboxNavigaterBarToolStripMenuItem.Name = "ShowXboxNavigaterBarToolStripMenuItem"
        Me.ShowXboxNavigaterBarToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.ShowXboxNavigaterBarToolStripMenuItem.Text = "Show Xbox Navigator Bar"
        '
        'HideXboxNavigatorBarToolStripMenuItem
        '
        Me.HideXboxNavigatorBarToolStripMenuItem.Name = "HideXboxNavigatorBarToolStripMenuItem"
        Me.HideXboxNavigatorBarToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.HideXboxNavigatorBarToolStripMenuItem.Text = "Hide Xbox Navigator Bar"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutFTPProToolStripMenuItem, Me.WantToJoinTheFTPProBuildToolStripMenuItem})
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(53, 20)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'AboutFTPProToolStripMenuItem
        '
        Me.AboutFTPProToolStripMenuItem.Name = "AboutFTPProToolStripMenuItem"
        Me.AboutFTPProToolStripMenuItem.Size = New System.Drawing.Size(267, 22)
        Me.AboutFTPProToolStripMenuItem.Text = "About FTP Pro"
        '
        'WantToJoinTheFTPProBuildToolStripMenuItem
        '
        Me.WantToJoinTheFTPProBuildToolStripMenuItem.Name = "WantToJoinTheFTPProBuildToolStripMenuItem"
        Me.WantToJoinTheFTPProBuildToolStripMenuItem.Size = New System.Drawing.Size(267, 22)
        Me.WantToJoinTheFTPProBuildToolStripMenuItem.Text = "Want to join the FTP Pro Build?"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Password)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.UserName)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Controls.Add(Me.NameGames)
        Me.GroupBox2.Controls.Add(Me.IPAddress)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.GamesDirectory)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.XBC)
        Me.GroupBox2.Location = New System.Drawing.Point(407, 27)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(402, 126)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Xbox Settings"
        '
        'Password
        '
        Me.Password.Location = New System.Drawing.Point(241, 76)
        Me.Password.Name = "Password"
        Me.Password.Size = New System.Drawing.Size(154, 20)
        Me.Password.TabIndex = 13
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(179, 79)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Password:"
        '
        'UserName
        '
        Me.UserName.Location = New System.Drawing.Point(73, 76)
        Me.UserName.Name = "UserName"
        Me.UserName.Size = New System.Drawing.Size(100, 20)
        Me.UserName.TabIndex = 11
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 79)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Username: "
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(193, 97)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(101, 23)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "Configure Settings"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'NameGames
        '
        Me.NameGames.FormattingEnabled = True
        Me.NameGames.Location = New System.Drawing.Point(344, 22)
        Me.NameGames.Name = "NameGames"
        Me.NameGames.Size = New System.Drawing.Size(52, 21)
        Me.NameGames.TabIndex = 7
        '
        'IPAddress
        '
        Me.IPAddress.Location = New System.Drawing.Point(127, 49)
        Me.IPAddress.Name = "IPAddress"
        Me.IPAddress.Size = New System.Drawing.Size(268, 20)
        Me.IPAddress.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 52)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(98, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Xbox's IP Address: "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(217, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(121, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Name of Game Folders: "
        '
        'GamesDirectory
        '
        Me.GamesDirectory.FormattingEnabled = True
        Me.GamesDirectory.Items.AddRange(New Object() {"E/Games", "F/Games", "G/Games"})
        Me.GamesDirectory.Location = New System.Drawing.Point(127, 22)
        Me.GamesDirectory.Name = "GamesDirectory"
        Me.GamesDirectory.Size = New System.Drawing.Size(84, 21)
        Me.GamesDirectory.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(115, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Xbox Games Directory:"
        '
        'XBC
        '
        Me.XBC.Location = New System.Drawing.Point(300, 97)
        Me.XBC.Name = "XBC"
        Me.XBC.Size = New System.Drawing.Size(96, 23)
        Me.XBC.TabIndex = 0
        Me.XBC.Text = "Connect to Xbox"
        Me.XBC.UseVisualStyleBackColor = True
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Info})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 649)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(821, 22)
        Me.StatusStrip1.TabIndex = 4
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'Info
        '
        Me.Info.Name = "Info"
        Me.Info.Size = New System.Drawing.Size(0, 17)
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(308, 97)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "Go"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(821, 671)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "FTP Pro 0.3"
        Me.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents BrowseClean As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LocalWB As System.Windows.Forms.WebBrowser
    Friend WithEvents XboxWB As System.Windows.Forms.WebBrowser
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AccessToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents XboxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConnectToXboxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComputerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowComputerDirectoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowOptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutFTPProToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WantToJoinTheFTPProBuildToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents XBC As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GamesDirectory As System.Windows.Forms.ComboBox
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents IPAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NameGames As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Password As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents UserName As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents BrowseModdedBut As System.Windows.Forms.Button
    Friend WithEvents UseModdedMaps As System.Windows.Forms.RadioButton
    Friend WithEvents BrowseModded As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ModdedMaps As System.Windows.Forms.TextBox
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowXboxNavigaterBarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents Info As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents HideXboxNavigatorBarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button2 As System.Windows.Forms.Button

End Class
