/*
 * Click handlers attached by the designer's property setters when each control is assigned:
 * Button1 reloads the xboxwb browser's current page, Exit closes this form, and Web Browser shows
 * Form2's default instance.
 */
using System;
using System.Windows.Forms;


namespace WindowsApplication1
{
	public partial class Form1
	{
		private void ConfigurationsToolStripMenuItem_Click(object sender, System.EventArgs e)
		{
		}
		private void Button1_Click(object sender, System.EventArgs e)
		{
			xboxwb.Refresh();
		}
		private void ExitToolStripMenuItem_Click(object sender, System.EventArgs e)
		{
			this.Close();
		}
		private void WebBrowserToolStripMenuItem_Click(object sender, System.EventArgs e)
		{
			My.MyProject.Forms.Form2.Show();
		}
	}
}
