/*
 * Go, or Enter, loads the typed address into the browser pane.
 */
using System;
using System.Windows.Forms;


namespace WindowsApplication1
{
	public partial class Form2
	{
		private void GoButton_Click(object sender, System.EventArgs e)
		{
			WebBrowser1.Navigate(WebAddress.Text);
		}
	}
}
