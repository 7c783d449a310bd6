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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AccessToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExternalToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.LocalToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.RefreshToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CleanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ModdedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.XboxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowStatusBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HideStatusBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleteAllSavedSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutFTPProToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.ModdedWB = New System.Windows.Forms.WebBrowser
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.CleanWB = New System.Windows.Forms.WebBrowser
        Me.XboxWB = New System.Windows.Forms.WebBrowser
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ModMapsChk = New System.Windows.Forms.CheckBox
        Me.CleanMapsChk = New System.Windows.Forms.CheckBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.SaveCS = New System.Windows.Forms.Button
        Me.CleanDir = New System.Windows.Forms.TextBox
        Me.CleanBrowseButt = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.ModdedDir = New System.Windows.Forms.TextBox
        Me.ModdedBrowseButt = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.ModdedBrowse = New System.Windows.Forms.FolderBrowserDialog
        Me.CleanBrowse = New System.Windows.Forms.FolderBrowserDialog
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Pass = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.User = New System.Windows.Forms.TextBox
        Me.IP = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Delete = New System.Windows.Forms.Button
        Me.GameDir = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.FolderDir = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.ConnectXB = New System.Windows.Forms.Button
        Me.SaveXBS = New System.Windows.Forms.Button
        Me.CleanToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ModdedToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.SettingsToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(718, 24)
        Me.MenuStrip1.TabIndex = 0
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
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AccessToolStripMenuItem, Me.RefreshToolStripMenuItem, Me.StopToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(41, 20)
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'AccessToolStripMenuItem
        '
        Me.AccessToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExternalToolStripMenuItem1, Me.LocalToolStripMenuItem1})
        Me.AccessToolStripMenuItem.Name = "AccessToolStripMenuItem"
        Me.AccessToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.AccessToolStripMenuItem.Text = "Access"
        '
        'ExternalToolStripMenuItem1
        '
        Me.ExternalToolStripMenuItem1.Name = "ExternalToolStripMenuItem1"
        Me.ExternalToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.ExternalToolStripMenuItem1.Text = "Xbox"
        '
        'LocalToolStripMenuItem1
        '
        Me.LocalToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CleanToolStripMenuItem1, Me.ModdedToolStripMenuItem1})
        Me.LocalToolStripMenuItem1.Name = "LocalToolStripMenuItem1"
        Me.LocalToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.LocalToolStripMenuItem1.Text = "Local"
        '
        'RefreshToolStripMenuItem
        '
        Me.RefreshToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CleanToolStripMenuItem, Me.ModdedToolStripMenuItem, Me.XboxToolStripMenuItem})
        Me.RefreshToolStripMenuItem.Name = "RefreshToolStripMenuItem"
        Me.RefreshToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.RefreshToolStripMenuItem.Text = "Refresh"
        '
        'CleanToolStripMenuItem
        '
        Me.CleanToolStripMenuItem.Name = "CleanToolStripMenuItem"
        Me.CleanToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CleanToolStripMenuItem.Text = "Clean"
        '
        'ModdedToolStripMenuItem
        '
        Me.ModdedToolStripMenuItem.Name = "ModdedToolStripMenuItem"
        Me.ModdedToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ModdedToolStripMenuItem.Text = "Modded"
        '
        'XboxToolStripMenuItem
        '
        Me.XboxToolStripMenuItem.Name = "XboxToolStripMenuItem"
        Me.XboxToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.XboxToolStripMenuItem.Text = "Xbox"
        '
        'StopToolStripMenuItem
        '
        Me.StopToolStripMenuItem.Name = "StopToolStripMenuItem"
        Me.StopToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.StopToolStripMenuItem.Text = "Stop Connection With Xbox"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem, Me.ShowStatusBarToolStripMenuItem, Me.HideStatusBarToolStripMenuItem, Me.DeleteAllSavedSettingsToolStripMenuItem})
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'ShowStatusBarToolStripMenuItem
        '
        Me.ShowStatusBarToolStripMenuItem.Name = "ShowStatusBarToolStripMenuItem"
        Me.ShowStatusBarToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.ShowStatusBarToolStripMenuItem.Text = "Show Status Bar"
        '
        'HideStatusBarToolStripMenuItem
        '
        Me.HideStatusBarToolStripMenuItem.Name = "HideStatusBarToolStripMenuItem"
        Me.HideStatusBarToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.HideStatusBarToolStripMenuItem.Text = "Hide Status Bar"
        '
        'DeleteAllSavedSettingsToolStripMenuItem
        '
        Me.DeleteAllSavedSettingsToolStripMenuItem.Name = "DeleteAllSavedSettingsToolStripMenuItem"
        Me.DeleteAllSavedSettingsToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.DeleteAllSavedSettingsToolStripMenuItem.Text = "Delete All Saved Settings"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutFTPProToolStripMenuItem})
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(53, 20)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'AboutFTPProToolStripMenuItem
        '
        Me.AboutFTPProToolStripMenuItem.Name = "AboutFTPProToolStripMenuItem"
        Me.AboutFTPProToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.AboutFTPProToolStripMenuItem.Text = "About FTP Pro"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.SplitContainer1)
        Me.Panel1.Location = New System.Drawing.Point(12, 185)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(694, 461)
        Me.Panel1.TabIndex = 1
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.TabControl1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.XboxWB)
        Me.SplitContainer1.Size = New System.Drawing.Size(694, 461)
        Me.SplitContainer1.SplitterDistance = 357
        Me.SplitContainer1.TabIndex = 0
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(357, 461)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ModdedWB)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(349, 435)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Modded Maps"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'ModdedWB
        '
        Me.ModdedWB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ModdedWB.Location = New System.Drawing.Point(3, 3)
        Me.ModdedWB.MinimumSize = New System.Drawing.Size(20, 20)
        Me.ModdedWB.Name = "ModdedWB"
        Me.ModdedWB.Size = New System.Drawing.Size(343, 429)
        Me.ModdedWB.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.CleanWB)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(349, 435)
        Me.TabPage3.TabIndex = 1
        Me.TabPage3.Text = "Clean Maps"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'CleanWB
        '
        Me.CleanWB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CleanWB.Location = New System.Drawing.Point(3, 3)
        Me.CleanWB.MinimumSize = New System.Drawing.Size(20, 20)
        Me.CleanWB.Name = "CleanWB"
        Me.CleanWB.Size = New System.Drawing.Size(343, 429)
        Me.CleanWB.TabIndex = 0
        '
        'XboxWB
        '
        Me.XboxWB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XboxWB.Location = New System.Drawing.Point(0, 0)
        Me.XboxWB.MinimumSize = New System.Drawing.Size(20, 20)
        Me.XboxWB.Name = "XboxWB"
        Me.XboxWB.Size = New System.Drawing.Size(333, 461)
        Me.XboxWB.TabIndex = 0
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 649)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(718, 22)
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ModMapsChk)
        Me.GroupBox1.Controls.Add(Me.CleanMapsChk)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.SaveCS)
        Me.GroupBox1.Controls.Add(Me.CleanDir)
        Me.GroupBox1.Controls.Add(Me.CleanBrowseButt)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.ModdedDir)
        Me.GroupBox1.Controls.Add(Me.ModdedBrowseButt)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(357, 152)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Computer Settings"
        '
        'ModMapsChk
        '
        Me.ModMapsChk.AutoSize = True
        Me.ModMapsChk.Location = New System.Drawing.Point(97, 125)
        Me.ModMapsChk.Name = "ModMapsChk"
        Me.ModMapsChk.Size = New System.Drawing.Size(94, 17)
        Me.ModMapsChk.TabIndex = 9
        Me.ModMapsChk.Text = "Modded Maps"
        Me.ModMapsChk.UseVisualStyleBackColor = True
        '
        'CleanMapsChk
        '
        Me.CleanMapsChk.AutoSize = True
        Me.CleanMapsChk.Location = New System.Drawing.Point(9, 125)
        Me.CleanMapsChk.Name = "CleanMapsChk"
        Me.CleanMapsChk.Size = New System.Drawing.Size(82, 17)
        Me.CleanMapsChk.TabIndex = 8
        Me.CleanMapsChk.Text = "Clean Maps"
        Me.CleanMapsChk.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(275, 121)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "Go"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'SaveCS
        '
        Me.SaveCS.Location = New System.Drawing.Point(194, 121)
        Me.SaveCS.Name = "SaveCS"
        Me.SaveCS.Size = New System.Drawing.Size(75, 23)
        Me.SaveCS.TabIndex = 6
        Me.SaveCS.Text = "Save"
        Me.SaveCS.UseVisualStyleBackColor = True
        '
        'CleanDir
        '
        Me.CleanDir.Location = New System.Drawing.Point(9, 95)
        Me.CleanDir.Name = "CleanDir"
        Me.CleanDir.Size = New System.Drawing.Size(342, 20)
        Me.CleanDir.TabIndex = 5
        '
        'CleanBrowseButt
        '
        Me.CleanBrowseButt.Location = New System.Drawing.Point(222, 66)
        Me.CleanBrowseButt.Name = "CleanBrowseButt"
        Me.CleanBrowseButt.Size = New System.Drawing.Size(129, 23)
        Me.CleanBrowseButt.TabIndex = 4
        Me.CleanBrowseButt.Text = "Browse (Clean Maps)"
        Me.CleanBrowseButt.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Clean Maps: "
        '
        'ModdedDir
        '
        Me.ModdedDir.Location = New System.Drawing.Point(9, 40)
        Me.ModdedDir.Name = "ModdedDir"
        Me.ModdedDir.Size = New System.Drawing.Size(342, 20)
        Me.ModdedDir.TabIndex = 2
        '
        'ModdedBrowseButt
        '
        Me.ModdedBrowseButt.Location = New System.Drawing.Point(222, 11)
        Me.ModdedBrowseButt.Name = "ModdedBrowseButt"
        Me.ModdedBrowseButt.Size = New System.Drawing.Size(129, 23)
        Me.ModdedBrowseButt.TabIndex = 1
        Me.ModdedBrowseButt.Text = "Browse (Modded Maps)"
        Me.ModdedBrowseButt.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Modded Maps: "
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Pass)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.User)
        Me.GroupBox2.Controls.Add(Me.IP)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Delete)
        Me.GroupBox2.Controls.Add(Me.GameDir)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.FolderDir)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.ConnectXB)
        Me.GroupBox2.Controls.Add(Me.SaveXBS)
        Me.GroupBox2.Location = New System.Drawing.Point(375, 27)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(331, 152)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Xbox Settings"
        '
        'Pass
        '
        Me.Pass.Location = New System.Drawing.Point(202, 95)
        Me.Pass.Name = "Pass"
        Me.Pass.Size = New System.Drawing.Size(113, 20)
        Me.Pass.TabIndex = 12
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(143, 98)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 13)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Password"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 98)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(55, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Username"
        '
        'User
        '
        Me.User.Location = New System.Drawing.Point(67, 95)
        Me.User.Name = "User"
        Me.User.Size = New System.Drawing.Size(70, 20)
        Me.User.TabIndex = 9
        '
        'IP
        '
        Me.IP.Location = New System.Drawing.Point(110, 63)
        Me.IP.Name = "IP"
        Me.IP.Size = New System.Drawing.Size(205, 20)
        Me.IP.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 66)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(98, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Xbox's IP Address: "
        '
        'Delete
        '
        Me.Delete.Location = New System.Drawing.Point(180, 11)
        Me.Delete.Name = "Delete"
        Me.Delete.Size = New System.Drawing.Size(135, 23)
        Me.Delete.TabIndex = 6
        Me.Delete.Text = "Delete Game Entry"
        Me.Delete.UseVisualStyleBackColor = True
        '
        'GameDir
        '
        Me.GameDir.FormattingEnabled = True
        Me.GameDir.Location = New System.Drawing.Point(125, 37)
        Me.GameDir.Name = "GameDir"
        Me.GameDir.Size = New System.Drawing.Size(190, 21)
        Me.GameDir.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(113, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Name of Halo 2 folder:"
        '
        'FolderDir
        '
        Me.FolderDir.FormattingEnabled = True
        Me.FolderDir.Items.AddRange(New Object() {"C/", "E/", "F/", "G/", "X/", "Y/", "Z/"})
        Me.FolderDir.Location = New System.Drawing.Point(126, 13)
        Me.FolderDir.Name = "FolderDir"
        Me.FolderDir.Size = New System.Drawing.Size(48, 21)
        Me.FolderDir.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(114, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Xbox Folder Directory: "
        '
        'ConnectXB
        '
        Me.ConnectXB.Location = New System.Drawing.Point(240, 121)
        Me.ConnectXB.Name = "ConnectXB"
        Me.ConnectXB.Size = New System.Drawing.Size(75, 23)
        Me.ConnectXB.TabIndex = 1
        Me.ConnectXB.Text = "Connect"
        Me.ConnectXB.UseVisualStyleBackColor = True
        '
        'SaveXBS
        '
        Me.SaveXBS.Location = New System.Drawing.Point(6, 121)
        Me.SaveXBS.Name = "SaveXBS"
        Me.SaveXBS.Size = New System.Drawing.Size(75, 23)
        Me.SaveXBS.TabIndex = 0
        Me.SaveXBS.Text = "Save"
        Me.SaveXBS.UseVisualStyleBackColor = True
        '
        'CleanToolStripMenuItem1
        '
        Me.CleanToolStripMenuItem1.Name = "CleanToolStripMenuItem1"
        Me.CleanToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.CleanToolStripMenuItem1.Text = "Clean"
        '
        'ModdedToolStripMenuItem1
        '
        Me.ModdedToolStripMenuItem1.Name = "ModdedToolStripMenuItem1"
        Me.ModdedToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.ModdedToolStripMenuItem1.Text = "Modded"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(718, 671)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "FTP Pro 0.5"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowStatusBarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HideStatusBarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents AccessToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ModdedDir As System.Windows.Forms.TextBox
    Friend WithEvents ModdedBrowseButt As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ModdedBrowse As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents XboxWB As System.Windows.Forms.WebBrowser
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents SaveCS As System.Windows.Forms.Button
    Friend WithEvents CleanDir As System.Windows.Forms.TextBox
    Friend WithEvents CleanBrowseButt As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CleanBrowse As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ModdedWB As System.Windows.Forms.WebBrowser
    Friend WithEvents CleanWB As System.Windows.Forms.WebBrowser
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents FolderDir As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ConnectXB As System.Windows.Forms.Button
    Friend WithEvents SaveXBS As System.Windows.Forms.Button
    Friend WithEvents ExternalToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LocalToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModMapsChk As System.Windows.Forms.CheckBox
    Friend WithEvents CleanMapsChk As System.Windows.Forms.CheckBox
    Friend WithEvents GameDir As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Delete As System.Windows.Forms.Button
    Friend WithEvents RefreshToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CleanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModdedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents XboxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutFTPProToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents DeleteAllSavedSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IP As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Pass As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents User As System.Windows.Forms.TextBox
    Friend WithEvents CleanToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModdedToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem

End Class
