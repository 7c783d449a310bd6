using System.Runtime.CompilerServices;
using Microsoft.VisualBasic.CompilerServices;
namespace WindowsApplication1
{
	[global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
	public partial class Form1 : System.Windows.Forms.Form
	{
		[System.Diagnostics.DebuggerNonUserCode()]
		public Form1()
		{
			InitializeComponent();
		}

		//Form overrides dispose to clean up the component list.
		[System.Diagnostics.DebuggerNonUserCode()]
		protected override void Dispose(bool disposing)
		{
			if (disposing && components != null)
			{
				components.Dispose();
			}
			base.Dispose(disposing);
		}

		//Required by the Windows Form Designer
		private System.ComponentModel.IContainer components;

		//NOTE: The following procedure is required by the Windows Form Designer
		//It can be modified using the Windows Form Designer.  
		//Do not modify it using the code editor.
		[System.Diagnostics.DebuggerStepThrough()]
		private void InitializeComponent()
		{
			this.Panel1 = new System.Windows.Forms.Panel();
			this.Panel2 = new System.Windows.Forms.Panel();
			this.localwb = new System.Windows.Forms.WebBrowser();
			this.xboxwb = new System.Windows.Forms.WebBrowser();
			this.MenuStrip1 = new System.Windows.Forms.MenuStrip();
			this.FileToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.EditToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.SettingsToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.InfoToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.WebBrowserToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.CopyCtrlCToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.PasteCtrlVToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.CutCtrlXToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.AboutFTPProToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.XboxSettingsToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.ConfigurationsToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.ConnectToToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.ConfigurationsToolStripMenuItem1 = new System.Windows.Forms.ToolStripMenuItem();
			this.ComputerToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.ExitToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.ModdingDirectoryToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.OpenSetModdingDirectoryToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.Button1 = new System.Windows.Forms.Button();
			this.Label1 = new System.Windows.Forms.Label();
			this.Button2 = new System.Windows.Forms.Button();
			this.Button3 = new System.Windows.Forms.Button();
			this.Label2 = new System.Windows.Forms.Label();
			this.Panel1.SuspendLayout();
			this.Panel2.SuspendLayout();
			this.MenuStrip1.SuspendLayout();
			this.SuspendLayout();
			//
			//Panel1
			//
			this.Panel1.Controls.Add(this.Label1);
			this.Panel1.Controls.Add(this.Button1);
			this.Panel1.Controls.Add(this.localwb);
			this.Panel1.Location = new System.Drawing.Point(2, 34);
			this.Panel1.Name = "Panel1";
			this.Panel1.Size = new System.Drawing.Size(287, 569);
			this.Panel1.TabIndex = 0;
			//
			//Panel2
			//
			this.Panel2.Controls.Add(this.Label2);
			this.Panel2.Controls.Add(this.xboxwb);
			this.Panel2.Location = new System.Drawing.Point(295, 34);
			this.Panel2.Name = "Panel2";
			this.Panel2.Size = new System.Drawing.Size(287, 569);
			this.Panel2.TabIndex = 1;
			//
			//localwb
			//
			this.localwb.Location = new System.Drawing.Point(3, 30);
			this.localwb.MinimumSize = new System.Drawing.Size(20, 20);
			this.localwb.Name = "localwb";
			this.localwb.Size = new System.Drawing.Size(281, 530);
			this.localwb.TabIndex = 0;
			//
			//xboxwb
			//
			this.xboxwb.Location = new System.Drawing.Point(3, 30);
			this.xboxwb.MinimumSize = new System.Drawing.Size(20, 20);
			this.xboxwb.Name = "xboxwb";
			this.xboxwb.Size = new System.Drawing.Size(281, 530);
			this.xboxwb.TabIndex = 0;
			//
			//MenuStrip1
			//
			this.MenuStrip1.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
				this.FileToolStripMenuItem,
				this.EditToolStripMenuItem,
				this.SettingsToolStripMenuItem,
				this.InfoToolStripMenuItem
			});
			this.MenuStrip1.Location = new System.Drawing.Point(0, 0);
			this.MenuStrip1.Name = "MenuStrip1";
			this.MenuStrip1.Size = new System.Drawing.Size(796, 24);
			this.MenuStrip1.TabIndex = 2;
			this.MenuStrip1.Text = "MenuStrip1";
			//
			//FileToolStripMenuItem
			//
			this.FileToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
				this.WebBrowserToolStripMenuItem,
				this.ExitToolStripMenuItem
			});
			this.FileToolStripMenuItem.Name = "FileToolStripMenuItem";
			this.FileToolStripMenuItem.Size = new System.Drawing.Size(40, 20);
			this.FileToolStripMenuItem.Text = "File";
			//
			//EditToolStripMenuItem
			//
			this.EditToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
				this.CopyCtrlCToolStripMenuItem,
				this.PasteCtrlVToolStripMenuItem,
				this.CutCtrlXToolStripMenuItem
			});
			this.EditToolStripMenuItem.Name = "EditToolStripMenuItem";
			this.EditToolStripMenuItem.Size = new System.Drawing.Size(41, 20);
			this.EditToolStripMenuItem.Text = "Edit";
			//
			//SettingsToolStripMenuItem
			//
			this.SettingsToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
				this.XboxSettingsToolStripMenuItem,
				this.ComputerToolStripMenuItem
			});
			this.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem";
			this.SettingsToolStripMenuItem.Size = new System.Drawing.Size(66, 20);
			this.SettingsToolStripMenuItem.Text = "Settings";
			//
			//InfoToolStripMenuItem
			//
			this.InfoToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] { this.AboutFTPProToolStripMenuItem });
			this.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem";
			this.InfoToolStripMenuItem.Size = new System.Drawing.Size(42, 20);
			this.InfoToolStripMenuItem.Text = "Info";
			//
			//WebBrowserToolStripMenuItem
			//
			this.WebBrowserToolStripMenuItem.Name = "WebBrowserToolStripMenuItem";
			this.WebBrowserToolStripMenuItem.Size = new System.Drawing.Size(166, 22);
			this.WebBrowserToolStripMenuItem.Text = "Web Browser";
			//
			//CopyCtrlCToolStripMenuItem
			//
			this.CopyCtrlCToolStripMenuItem.Name = "CopyCtrlCToolStripMenuItem";
			this.CopyCtrlCToolStripMenuItem.Size = new System.Drawing.Size(192, 22);
			this.CopyCtrlCToolStripMenuItem.Text = "Copy        Ctrl+C";
			//
			//PasteCtrlVToolStripMenuItem
			//
			this.PasteCtrlVToolStripMenuItem.Name = "PasteCtrlVToolStripMenuItem";
			this.PasteCtrlVToolStripMenuItem.Size = new System.Drawing.Size(185, 22);
			this.PasteCtrlVToolStripMenuItem.Text = "Paste       Ctrl+V";
			//
			//CutCtrlXToolStripMenuItem
			//
			this.CutCtrlXToolStripMenuItem.Name = "CutCtrlXToolStripMenuItem";
			this.CutCtrlXToolStripMenuItem.Size = new System.Drawing.Size(185, 22);
			this.CutCtrlXToolStripMenuItem.Text = "Cut          Ctrl+X";
			//
			//AboutFTPProToolStripMenuItem
			//
			this.AboutFTPProToolStripMenuItem.Name = "AboutFTPProToolStripMenuItem";
			this.AboutFTPProToolStripMenuItem.Size = new System.Drawing.Size(171, 22);
			this.AboutFTPProToolStripMenuItem.Text = "About FTP Pro";
			//
			//XboxSettingsToolStripMenuItem
			//
			this.XboxSettingsToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
				this.ConfigurationsToolStripMenuItem,
				this.ConnectToToolStripMenuItem
			});
			this.XboxSettingsToolStripMenuItem.Name = "XboxSettingsToolStripMenuItem";
			this.XboxSettingsToolStripMenuItem.Size = new System.Drawing.Size(152, 22);
			this.XboxSettingsToolStripMenuItem.Text = "Xbox";
			//
			//ConfigurationsToolStripMenuItem
			//
			this.ConfigurationsToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] { this.ConfigurationsToolStripMenuItem1 });
			this.ConfigurationsToolStripMenuItem.Name = "ConfigurationsToolStripMenuItem";
			this.ConfigurationsToolStripMenuItem.Size = new System.Drawing.Size(154, 22);
			this.ConfigurationsToolStripMenuItem.Text = "Settings";
			//
			//ConnectToToolStripMenuItem
			//
			this.ConnectToToolStripMenuItem.Name = "ConnectToToolStripMenuItem";
			this.ConnectToToolStripMenuItem.Size = new System.Drawing.Size(154, 22);
			this.ConnectToToolStripMenuItem.Text = "Connect To";
			//
			//ConfigurationsToolStripMenuItem1
			//
			this.ConfigurationsToolStripMenuItem1.Name = "ConfigurationsToolStripMenuItem1";
			this.ConfigurationsToolStripMenuItem1.Size = new System.Drawing.Size(171, 22);
			this.ConfigurationsToolStripMenuItem1.Text = "Configurations";
			//
			//ComputerToolStripMenuItem
			//
			this.ComputerToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
				this.ModdingDirectoryToolStripMenuItem,
				this.OpenSetModdingDirectoryToolStripMenuItem
			});
			this.ComputerToolStripMenuItem.Name = "ComputerToolStripMenuItem";
			this.ComputerToolStripMenuItem.Size = new System.Drawing.Size(152, 22);
			this.ComputerToolStripMenuItem.Text = "Computer";
			//
			//ExitToolStripMenuItem
			//
			this.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem";
			this.ExitToolStripMenuItem.Size = new System.Drawing.Size(166, 22);
			this.ExitToolStripMenuItem.Text = "Exit";
			//
			//ModdingDirectoryToolStripMenuItem
			//
			this.ModdingDirectoryToolStripMenuItem.Name = "ModdingDirectoryToolStripMenuItem";
			this.ModdingDirectoryToolStripMenuItem.Size = new System.Drawing.Size(249, 22);
			this.ModdingDirectoryToolStripMenuItem.Text = "Modding Directory";
			//
			//OpenSetModdingDirectoryToolStripMenuItem
			//
			this.OpenSetModdingDirectoryToolStripMenuItem.Name = "OpenSetModdingDirectoryToolStripMenuItem";
			this.OpenSetModdingDirectoryToolStripMenuItem.Size = new System.Drawing.Size(249, 22);
			this.OpenSetModdingDirectoryToolStripMenuItem.Text = "Open Set Modding Directory";
			//
			//Button1
			//
			this.Button1.Location = new System.Drawing.Point(138, 3);
			this.Button1.Name = "Button1";
			this.Button1.Size = new System.Drawing.Size(146, 23);
			this.Button1.TabIndex = 1;
			this.Button1.Text = "Refresh Xbox Connection";
			this.Button1.UseVisualStyleBackColor = true;
			//
			//Label1
			//
			this.Label1.AutoSize = true;
			this.Label1.Location = new System.Drawing.Point(3, 8);
			this.Label1.Name = "Label1";
			this.Label1.Size = new System.Drawing.Size(54, 13);
			this.Label1.TabIndex = 2;
			this.Label1.Text = "Xbox FTP";
			//
			//Button2
			//
			this.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup;
			this.Button2.Location = new System.Drawing.Point(756, 1);
			this.Button2.Name = "Button2";
			this.Button2.Size = new System.Drawing.Size(28, 23);
			this.Button2.TabIndex = 1;
			this.Button2.Text = ">>";
			this.Button2.UseVisualStyleBackColor = true;
			//
			//Button3
			//
			this.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup;
			this.Button3.Location = new System.Drawing.Point(723, 0);
			this.Button3.Name = "Button3";
			this.Button3.Size = new System.Drawing.Size(27, 24);
			this.Button3.TabIndex = 3;
			this.Button3.Text = "<<";
			this.Button3.UseVisualStyleBackColor = true;
			//
			//Label2
			//
			this.Label2.AutoSize = true;
			this.Label2.Location = new System.Drawing.Point(3, 8);
			this.Label2.Name = "Label2";
			this.Label2.Size = new System.Drawing.Size(75, 13);
			this.Label2.TabIndex = 1;
			this.Label2.Text = "Computer FTP";
			//
			//Form1
			//
			this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.ClientSize = new System.Drawing.Size(796, 606);
			this.Controls.Add(this.Button3);
			this.Controls.Add(this.Button2);
			this.Controls.Add(this.Panel2);
			this.Controls.Add(this.Panel1);
			this.Controls.Add(this.MenuStrip1);
			this.MainMenuStrip = this.MenuStrip1;
			this.Name = "Form1";
			this.Text = "FTP Pro";
			this.Panel1.ResumeLayout(false);
			this.Panel1.PerformLayout();
			this.Panel2.ResumeLayout(false);
			this.Panel2.PerformLayout();
			this.MenuStrip1.ResumeLayout(false);
			this.MenuStrip1.PerformLayout();
			this.ResumeLayout(false);
			this.PerformLayout();
		}
		internal System.Windows.Forms.Panel _Panel1;

		internal System.Windows.Forms.Panel Panel1
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _Panel1; }

			[MethodImpl(MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set { _Panel1 = value; }
		}

		internal System.Windows.Forms.WebBrowser _localwb;

		internal System.Windows.Forms.WebBrowser localwb
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _localwb; }

			[MethodImpl(MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set { _localwb = value; }
		}

		internal System.Windows.Forms.Panel _Panel2;

		internal System.Windows.Forms.Panel Panel2
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _Panel2; }

			[MethodImpl(MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set { _Panel2 = value; }
		}

		internal System.Windows.Forms.WebBrowser _xboxwb;

		internal System.Windows.Forms.WebBrowser xboxwb
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _xboxwb; }

			[MethodImpl(MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set { _xboxwb = value; }
		}

		internal System.Windows.Forms.MenuStrip _MenuStrip1;

		internal System.Windows.Forms.MenuStrip MenuStrip1
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _MenuStrip1; }

			[MethodImpl(MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set { _MenuStrip1 = value; }
		}

		internal System.Windows.Forms.ToolStripMenuItem _FileToolStripMenuItem;

		internal System.Windows.Forms.ToolStripMenuItem FileToolStripMenuItem
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _FileToolStripMenuItem; }

			[MethodImpl(MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set { _FileToolStripMenuItem = value; }
		}

		internal System.Windows.Forms.ToolStripMenuItem _WebBrowserToolStripMenuItem;

		internal System.Windows.Forms.ToolStripMenuItem WebBrowserToolStripMenuItem
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _WebBrowserToolStripMenuItem; }

			[MethodImpl(MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				if (_WebBrowserToolStripMenuItem != null)
				{
					_WebBrowserToolStripMenuItem.Click -= WebBrowserToolStripMenuItem_Click;
				}
				_WebBrowserToolStripMenuItem = value;
				if (_WebBrowserToolStripMenuItem != null)
				{
					_WebBrowserToolStripMenuItem.Click += WebBrowserToolStripMenuItem_Click;
				}
			}
		}

		internal System.Windows.Forms.ToolStripMenuItem _EditToolStripMenuItem;

		internal System.Windows.Forms.ToolStripMenuItem EditToolStripMenuItem
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _EditToolStripMenuItem; }

			[MethodImpl(MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set { _EditToolStripMenuItem = value; }
		}

		internal System.Windows.Forms.ToolStripMenuItem _CopyCtrlCToolStripMenuItem;

		internal System.Windows.Forms.ToolStripMenuItem CopyCtrlCToolStripMenuItem
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _CopyCtrlCToolStripMenuItem; }

			[MethodImpl(MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set { _CopyCtrlCToolStripMenuItem = value; }
		}

		internal System.Windows.Forms.ToolStripMenuItem _PasteCtrlVToolStripMenuItem;

		internal System.Windows.Forms.ToolStripMenuItem PasteCtrlVToolStripMenuItem
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _PasteCtrlVToolStripMenuItem; }

			[MethodImpl(MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set { _PasteCtrlVToolStripMenuItem = value; }
		}

		internal System.Windows.Forms.ToolStripMenuItem _SettingsToolStripMenuItem;

		internal System.Windows.Forms.ToolStripMenuItem SettingsToolStripMenuItem
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _SettingsToolStripMenuItem; }

			[MethodImpl(MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set { _SettingsToolStripMenuItem = value; }
		}

		internal System.Windows.Forms.ToolStripMenuItem _InfoToolStripMenuItem;

		internal System.Windows.Forms.ToolStripMenuItem InfoToolStripMenuItem
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _InfoToolStripMenuItem; }

			[MethodImpl(MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set { _InfoToolStripMenuItem = value; }
		}

		internal System.Windows.Forms.ToolStripMenuItem _CutCtrlXToolStripMenuItem;

		internal System.Windows.Forms.ToolStripMenuItem CutCtrlXToolStripMenuItem
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _CutCtrlXToolStripMenuItem; }

			[MethodImpl(MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set { _CutCtrlXToolStripMenuItem = value; }
		}

		internal System.Windows.Forms.ToolStripMenuItem _XboxSettingsToolStripMenuItem;

		internal System.Windows.Forms.ToolStripMenuItem XboxSettingsToolStripMenuItem
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _XboxSettingsToolStripMenuItem; }

			[MethodImpl(MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set { _XboxSettingsToolStripMenuItem = value; }
		}

		internal System.Windows.Forms.ToolStripMenuItem _ConfigurationsToolStripMenuItem;

		internal System.Windows.Forms.ToolStripMenuItem ConfigurationsToolStripMenuItem
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _ConfigurationsToolStripMenuItem; }

			[MethodImpl(MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				if (_ConfigurationsToolStripMenuItem != null)
				{
					_ConfigurationsToolStripMenuItem.Click -= ConfigurationsToolStripMenuItem_Click;
				}
				_ConfigurationsToolStripMenuItem = value;
				if (_ConfigurationsToolStripMenuItem != null)
				{
					_ConfigurationsToolStripMenuItem.Click += ConfigurationsToolStripMenuItem_Click;
				}
			}
		}

		internal System.Windows.Forms.ToolStripMenuItem _ConnectToToolStripMenuItem;

		internal System.Windows.Forms.ToolStripMenuItem ConnectToToolStripMenuItem
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _ConnectToToolStripMenuItem; }

			[MethodImpl(MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set { _ConnectToToolStripMenuItem = value; }
		}

		internal System.Windows.Forms.ToolStripMenuItem _AboutFTPProToolStripMenuItem;

		internal System.Windows.Forms.ToolStripMenuItem AboutFTPProToolStripMenuItem
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _AboutFTPProToolStripMenuItem; }

			[MethodImpl(MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set { _AboutFTPProToolStripMenuItem = value; }
		}

		internal System.Windows.Forms.ToolStripMenuItem _ExitToolStripMenuItem;

		internal System.Windows.Forms.ToolStripMenuItem ExitToolStripMenuItem
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _ExitToolStripMenuItem; }

			[MethodImpl(MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				if (_ExitToolStripMenuItem != null)
				{
					_ExitToolStripMenuItem.Click -= ExitToolStripMenuItem_Click;
				}
				_ExitToolStripMenuItem = value;
				if (_ExitToolStripMenuItem != null)
				{
					_ExitToolStripMenuItem.Click += ExitToolStripMenuItem_Click;
				}
			}
		}

		internal System.Windows.Forms.ToolStripMenuItem _ConfigurationsToolStripMenuItem1;

		internal System.Windows.Forms.ToolStripMenuItem ConfigurationsToolStripMenuItem1
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _ConfigurationsToolStripMenuItem1; }

			[MethodImpl(MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set { _ConfigurationsToolStripMenuItem1 = value; }
		}

		internal System.Windows.Forms.ToolStripMenuItem _ComputerToolStripMenuItem;

		internal System.Windows.Forms.ToolStripMenuItem ComputerToolStripMenuItem
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _ComputerToolStripMenuItem; }

			[MethodImpl(MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set { _ComputerToolStripMenuItem = value; }
		}

		internal System.Windows.Forms.ToolStripMenuItem _ModdingDirectoryToolStripMenuItem;

		internal System.Windows.Forms.ToolStripMenuItem ModdingDirectoryToolStripMenuItem
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _ModdingDirectoryToolStripMenuItem; }

			[MethodImpl(MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set { _ModdingDirectoryToolStripMenuItem = value; }
		}

		internal System.Windows.Forms.ToolStripMenuItem _OpenSetModdingDirectoryToolStripMenuItem;

		internal System.Windows.Forms.ToolStripMenuItem OpenSetModdingDirectoryToolStripMenuItem
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _OpenSetModdingDirectoryToolStripMenuItem; }

			[MethodImpl(MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set { _OpenSetModdingDirectoryToolStripMenuItem = value; }
		}

		internal System.Windows.Forms.Label _Label1;

		internal System.Windows.Forms.Label Label1
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _Label1; }

			[MethodImpl(MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set { _Label1 = value; }
		}

		internal System.Windows.Forms.Button _Button1;

		internal System.Windows.Forms.Button Button1
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _Button1; }

			[MethodImpl(MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				if (_Button1 != null)
				{
					_Button1.Click -= Button1_Click;
				}
				_Button1 = value;
				if (_Button1 != null)
				{
					_Button1.Click += Button1_Click;
				}
			}
		}

		internal System.Windows.Forms.Button _Button2;

		internal System.Windows.Forms.Button Button2
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _Button2; }

			[MethodImpl(MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set { _Button2 = value; }
		}

		internal System.Windows.Forms.Label _Label2;

		internal System.Windows.Forms.Label Label2
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _Label2; }

			[MethodImpl(MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set { _Label2 = value; }
		}

		internal System.Windows.Forms.Button _Button3;

		internal System.Windows.Forms.Button Button3
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _Button3; }

			[MethodImpl(MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set { _Button3 = value; }
		}
	}
}
