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
        Me.components = New System.ComponentModel.Container
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConnectionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UsernameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConnectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WebAddressToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConfigureComputerDirectoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.xbox = New System.Windows.Forms.TabPage
        Me.xboxwb = New System.Windows.Forms.WebBrowser
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.local = New System.Windows.Forms.TabPage
        Me.localwb = New System.Windows.Forms.WebBrowser
        Me.ip_settings = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
        Me.gnc = New System.Windows.Forms.TextBox
        Me.gn = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.ip = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.usepass = New System.Windows.Forms.Panel
        Me.pass = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.user = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.comdir = New System.Windows.Forms.TextBox
        Me.browse = New System.Windows.Forms.OpenFileDialog
        Me.Button5 = New System.Windows.Forms.Button
        Me.fb1 = New System.Windows.Forms.FolderBrowserDialog
        Me.menu_copy_paste = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Button6 = New System.Windows.Forms.Button
        Me.MenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.xbox.SuspendLayout()
        Me.local.SuspendLayout()
        Me.ip_settings.SuspendLayout()
        Me.usepass.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(612, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConnectionsToolStripMenuItem, Me.ConnectToolStripMenuItem, Me.WebAddressToolStripMenuItem, Me.ConfigureComputerDirectoryToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(41, 20)
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'ConnectionsToolStripMenuItem
        '
        Me.ConnectionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IPToolStripMenuItem, Me.UsernameToolStripMenuItem})
        Me.ConnectionsToolStripMenuItem.Name = "ConnectionsToolStripMenuItem"
        Me.ConnectionsToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.ConnectionsToolStripMenuItem.Text = "Configure"
        '
        'IPToolStripMenuItem
        '
        Me.IPToolStripMenuItem.Name = "IPToolStripMenuItem"
        Me.IPToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.IPToolStripMenuItem.Text = "IP"
        '
        'UsernameToolStripMenuItem
        '
        Me.UsernameToolStripMenuItem.Name = "UsernameToolStripMenuItem"
        Me.UsernameToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.UsernameToolStripMenuItem.Text = "Username/Password"
        '
        'ConnectToolStripMenuItem
        '
        Me.ConnectToolStripMenuItem.Name = "ConnectToolStripMenuItem"
        Me.ConnectToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.ConnectToolStripMenuItem.Text = "Connect"
        '
        'WebAddressToolStripMenuItem
        '
        Me.WebAddressToolStripMenuItem.Name = "WebAddressToolStripMenuItem"
        Me.WebAddressToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.WebAddressToolStripMenuItem.Text = "Web Browser"
        '
        'ConfigureComputerDirectoryToolStripMenuItem
        '
        Me.ConfigureComputerDirectoryToolStripMenuItem.Name = "ConfigureComputerDirectoryToolStripMenuItem"
        Me.ConfigureComputerDirectoryToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.ConfigureComputerDirectoryToolStripMenuItem.Text = "Configure Computer Directory"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.xbox)
        Me.TabControl1.Controls.Add(Me.local)
        Me.TabControl1.Location = New System.Drawing.Point(12, 28)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(305, 577)
        Me.TabControl1.TabIndex = 1
        '
        'xbox
        '
        Me.xbox.Controls.Add(Me.xboxwb)
        Me.xbox.Controls.Add(Me.WebBrowser1)
        Me.xbox.Location = New System.Drawing.Point(4, 22)
        Me.xbox.Name = "xbox"
        Me.xbox.Padding = New System.Windows.Forms.Padding(3)
        Me.xbox.Size = New System.Drawing.Size(296, 529)
        Me.xbox.TabIndex = 0
        Me.xbox.Text = "Xbox"
        Me.xbox.UseVisualStyleBackColor = True
        '
        'xboxwb
        '
        Me.xboxwb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xboxwb.Location = New System.Drawing.Point(3, 3)
        Me.xboxwb.MinimumSize = New System.Drawing.Size(20, 20)
        Me.xboxwb.Name = "xboxwb"
        Me.xboxwb.Size = New System.Drawing.Size(290, 523)
        Me.xboxwb.TabIndex = 1
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(290, 523)
        Me.WebBrowser1.TabIndex = 0
        '
        'local
        '
        Me.local.Controls.Add(Me.localwb)
        Me.local.Location = New System.Drawing.Point(4, 22)
        Me.local.Name = "local"
        Me.local.Padding = New System.Windows.Forms.Padding(3)
        Me.local.Size = New System.Drawing.Size(297, 551)
        Me.local.TabIndex = 1
        Me.local.Text = "Local"
        Me.local.UseVisualStyleBackColor = True
        '
        'localwb
        '
        Me.localwb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.localwb.Location = New System.Drawing.Point(3, 3)
        Me.localwb.MinimumSize = New System.Drawing.Size(20, 20)
        Me.localwb.Name = "localwb"
        Me.localwb.Size = New System.Drawing.Size(291, 545)
        Me.localwb.TabIndex = 0
        Me.localwb.Url = New System.Uri("C:/", System.UriKind.Absolute)
        '
        'ip_settings
        '
        Me.ip_settings.Controls.Add(Me.Label7)
        Me.ip_settings.Controls.Add(Me.gnc)
        Me.ip_settings.Controls.Add(Me.gn)
        Me.ip_settings.Controls.Add(Me.Label6)
        Me.ip_settings.Controls.Add(Me.Label5)
        Me.ip_settings.Controls.Add(Me.ComboBox1)
        Me.ip_settings.Controls.Add(Me.Button1)
        Me.ip_settings.Controls.Add(Me.ip)
        Me.ip_settings.Controls.Add(Me.Label1)
        Me.ip_settings.Location = New System.Drawing.Point(332, 111)
        Me.ip_settings.Name = "ip_settings"
        Me.ip_settings.Size = New System.Drawing.Size(246, 195)
        Me.ip_settings.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(3, 102)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(116, 39)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "If you dont use one of " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the folders listed above" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Type it manually h" & _
            "ere."
        '
        'gnc
        '
        Me.gnc.Location = New System.Drawing.Point(125, 112)
        Me.gnc.Name = "gnc"
        Me.gnc.Size = New System.Drawing.Size(114, 20)
        Me.gnc.TabIndex = 7
        '
        'gn
        '
        Me.gn.FormattingEnabled = True
        Me.gn.Items.AddRange(New Object() {"Halo 2", "Modded Halo 2", "Halo 2 Modded"})
        Me.gn.Location = New System.Drawing.Point(110, 72)
        Me.gn.Name = "gn"
        Me.gn.Size = New System.Drawing.Size(131, 21)
        Me.gn.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(3, 75)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(102, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Halo 2 folder name: "
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(2, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Games Directory:"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"F/", "E/", "G/"})
        Me.ComboBox1.Location = New System.Drawing.Point(104, 45)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(137, 21)
        Me.ComboBox1.TabIndex = 3
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(38, 163)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(167, 27)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Configure IP settings"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ip
        '
        Me.ip.ContextMenuStrip = Me.menu_copy_paste
        Me.ip.Location = New System.Drawing.Point(104, 19)
        Me.ip.Name = "ip"
        Me.ip.Size = New System.Drawing.Size(139, 20)
        Me.ip.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Xbox's IP Address:"
        '
        'usepass
        '
        Me.usepass.Controls.Add(Me.pass)
        Me.usepass.Controls.Add(Me.Label3)
        Me.usepass.Controls.Add(Me.Label2)
        Me.usepass.Controls.Add(Me.user)
        Me.usepass.Controls.Add(Me.Button2)
        Me.usepass.Location = New System.Drawing.Point(332, 312)
        Me.usepass.Name = "usepass"
        Me.usepass.Size = New System.Drawing.Size(246, 96)
        Me.usepass.TabIndex = 3
        '
        'pass
        '
        Me.pass.Location = New System.Drawing.Point(68, 29)
        Me.pass.Name = "pass"
        Me.pass.Size = New System.Drawing.Size(175, 20)
        Me.pass.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 36)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Password: "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(4, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Username: "
        '
        'user
        '
        Me.user.Location = New System.Drawing.Point(71, 3)
        Me.user.Name = "user"
        Me.user.Size = New System.Drawing.Size(172, 20)
        Me.user.TabIndex = 4
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(38, 55)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(167, 29)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Configure settings"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(474, 1)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(60, 23)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "<<"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(540, 1)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(60, 23)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = ">>"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(268, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(103, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Computer Directory: "
        '
        'comdir
        '
        Me.comdir.Location = New System.Drawing.Point(387, 25)
        Me.comdir.Name = "comdir"
        Me.comdir.Size = New System.Drawing.Size(154, 20)
        Me.comdir.TabIndex = 3
        '
        'browse
        '
        Me.browse.FileName = "OpenFileDialog1"
        Me.browse.InitialDirectory = "My Computer"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(547, 24)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(53, 21)
        Me.Button5.TabIndex = 10
        Me.Button5.Text = "Browse"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'menu_copy_paste
        '
        Me.menu_copy_paste.Name = "menu_copy_paste"
        Me.menu_copy_paste.Size = New System.Drawing.Size(61, 4)
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(332, 575)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(268, 23)
        Me.Button6.TabIndex = 12
        Me.Button6.Text = "Controls"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(612, 617)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.comdir)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.usepass)
        Me.Controls.Add(Me.ip_settings)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(620, 655)
        Me.MinimumSize = New System.Drawing.Size(620, 655)
        Me.Name = "Form1"
        Me.Text = "FTP Pro 1.1"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.xbox.ResumeLayout(False)
        Me.local.ResumeLayout(False)
        Me.ip_settings.ResumeLayout(False)
        Me.ip_settings.PerformLayout()
        Me.usepass.ResumeLayout(False)
        Me.usepass.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConnectionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UsernameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConnectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents xbox As System.Windows.Forms.TabPage
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents local As System.Windows.Forms.TabPage
    Friend WithEvents ip_settings As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ip As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents usepass As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents pass As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents user As System.Windows.Forms.TextBox
    Friend WithEvents xboxwb As System.Windows.Forms.WebBrowser
    Friend WithEvents localwb As System.Windows.Forms.WebBrowser
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents WebAddressToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents comdir As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents browse As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents gnc As System.Windows.Forms.TextBox
    Friend WithEvents gn As System.Windows.Forms.ComboBox
    Friend WithEvents fb1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ConfigureComputerDirectoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_copy_paste As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Button6 As System.Windows.Forms.Button

End Class
